' Holds per-user e-invoice document setting records in memory as a typed DataSet with one table of
' 22 columns, together with that table's typed row class, a row-event argument class and the
' matching event delegate. The set's InitClass creates the table, and the table's own InitClass
' defines the columns, the primary key, the default values and the length limits. Rows then read
' and write values through column references cached in the table. Cloning, binary deserialization
' and XML reading call InitVars to rebind those cached references by name, so the table and column
' names must stay in step with the string literals used there. The two shared schema methods
' supply XmlSerializer with a schema type, and add the set's schema to the caller's schema set
' only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25291AcEInvoiceDocumentSettingUserAsDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims25291AcEInvoiceDocumentSettingUserAsDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the only table in the set. InitClass sets it on normal construction, and
    ''' InitVars refreshes it after cloning, deserializing or XML reading. Those paths can leave a
    ''' different table instance in the base collection, and this field would then point at a table
    ''' that no longer belongs to the set.
    ''' </summary>
    Private tableAcEInvoiceDocumentSettingUserAs As AcEInvoiceDocumentSettingUserAsDataTable
    
    ''' <summary>
    ''' Backing store for SchemaSerializationMode. It starts at IncludeSchema, so serialized output
    ''' carries the schema unless a caller changes it. Clone copies this value to the new instance
    ''' explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' BeginInit and EndInit bracket InitClass so the table and its constraints are added as
        ' one initialization batch rather than checked piece by piece.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and the Relations collections. SchemaChanged acts
        ' only on removals and then reruns InitVars, so the cached table field cannot keep
        ' pointing at a table that has left the set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The last argument False tells the base constructor not to build the schema from the
        ' serialization info itself. The branches below decide how the schema is restored, because
        ' the typed table class has to be substituted for a plain DataTable.
        MyBase.New(info, context, false)
        ' In binary format the base constructor has already rebuilt the tables through their own
        ' serialization constructors, so only the cached references need rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' Passing False rebinds the dataset's table field but skips the table's column
            ' rebinding, which the table's serialization constructor already did through its own
            ' InitVars.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early return is needed because everything below assumes an XML-format payload
            ' with a schema string under the "XmlSchema" key.
            Return
        End If
        ' The schema travels as a string in the serialization info and must be applied before
        ' GetSerializationData loads rows, because rows need their columns to exist.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the string is parsed into a scratch DataSet first. That way the named
        ' table can be recreated as the typed table class instead of being read straight in as a
        ' plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table of this name, no typed table is added, and the later
            ' InitVars leaves the cached field as Nothing.
            If (Not (ds.Tables("AcEInvoiceDocumentSettingUserAs")) Is Nothing) Then
                ' The copy constructor carries over only table-level settings (name, case
                ' sensitivity, locale, namespace, prefix, capacity). The columns themselves arrive
                ' through the Merge below.
                MyBase.Tables.Add(New AcEInvoiceDocumentSettingUserAsDataTable(ds.Tables("AcEInvoiceDocumentSettingUserAs")))
            End If
            ' Dataset-level properties are copied from the scratch set before merging, so this
            ' instance ends up with the same name, namespace, locale, case rule and constraint
            ' setting that were serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add creates on the typed table the columns and
            ' constraints it still lacks. False turns off preserveChanges.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars rebinds both the dataset field and every column field,
            ' now that Merge has created the columns.
            Me.InitVars
        Else
            ' In the other serialization mode the schema string is read directly into this set,
            ' without the typed-table substitution used above.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema is in place, which is why this call comes after
        ' both branches.
        Me.GetSerializationData(info, context)
        ' The handler is attached only once restoration is finished, matching the public
        ' constructor.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcEInvoiceDocumentSettingUserAs() As AcEInvoiceDocumentSettingUserAsDataTable
        Get
            ' Returns the cached field rather than looking the table up by name. It is Nothing if
            ' a restored schema contained no table called AcEInvoiceDocumentSettingUserAs.
            Return Me.tableAcEInvoiceDocumentSettingUserAs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Overrides the base property so the value lives in this class's own field, which
            ' Clone and InitClass set directly.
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
            ' Shadows the base property only to attach the Hidden designer attribute; the base
            ' collection is returned unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Shadows the base property for the same designer attribute; the set defines no
            ' relations of its own.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this hook when it needs the derived set to build its schema. It
        ' runs the same InitClass as the public constructor, inside its own BeginInit/EndInit
        ' batch.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this class. InitVars then points
        ' the clone's cached table and column fields at the tables the clone actually holds, not
        ' at this instance's.
        Dim cln As ims25291AcEInvoiceDocumentSettingUserAsDM = CType(MyBase.Clone,ims25291AcEInvoiceDocumentSettingUserAsDM)
        cln.InitVars
        ' The serialization mode is not part of the copied schema, so it is carried over by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops the base from persisting the Tables collection, because InitClass
        ' recreates the table itself.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False stops the base from persisting Relations; the set defines none.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Runs when the set is read through IXmlSerializable. The reader is inspected to decide
        ' whether an inline schema has to be honoured.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables. Removing the typed table fires SchemaChanged,
            ' whose InitVars sets the cached field to Nothing until the InitVars at the end of
            ' this branch rebinds it.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The scratch set reads both the inline schema and the data, so rows are carried into
            ' this set by the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcEInvoiceDocumentSettingUserAs")) Is Nothing) Then
                ' The typed table copy gets only table-level settings here; the columns and rows
                ' come from the merge.
                MyBase.Tables.Add(New AcEInvoiceDocumentSettingUserAsDataTable(ds.Tables("AcEInvoiceDocumentSettingUserAs")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the missing columns and brings the scratch set's rows into the typed
            ' table in one step.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema the data is read into the existing typed table and its
            ' columns. InitVars afterwards rebinds any references ReadXml may have changed.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into a memory stream and parsed back, because XmlSerializer needs
        ' an XmlSchema object rather than the DataSet's own schema form.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound to 0 so the reader starts at the first written byte; without this
        ' it would start at the end and find nothing to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless overload passes True, so the table's column fields are rebound along
        ' with the dataset's table field.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType on a missing table yields Nothing. If a table of this name exists but is a plain
        ' DataTable rather than the typed class, the cast throws InvalidCastException.
        Me.tableAcEInvoiceDocumentSettingUserAs = CType(MyBase.Tables("AcEInvoiceDocumentSettingUserAs"),AcEInvoiceDocumentSettingUserAsDataTable)
        If (initTable = true) Then
            ' The null check lets InitVars run safely after a Reset or a schema without this
            ' table, leaving the field Nothing.
            If (Not (Me.tableAcEInvoiceDocumentSettingUserAs) Is Nothing) Then
                Me.tableAcEInvoiceDocumentSettingUserAs.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' The dataset name becomes the root element name in XML output and must match the
        ' XmlRootAttribute on the class for round trips to line up.
        Me.DataSetName = "ims25291AcEInvoiceDocumentSettingUserAsDM"
        Me.Prefix = ""
        ' With EnforceConstraints on, the unique key on AcEInvoiceDocumentSettingUserAsID and the
        ' non-null rules defined in the table's InitClass are checked as rows are added or
        ' changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcEInvoiceDocumentSettingUserAs = New AcEInvoiceDocumentSettingUserAsDataTable()
        ' Adding the table here is what the cached field and the table-name lookups in InitVars
        ' rely on.
        MyBase.Tables.Add(Me.tableAcEInvoiceDocumentSettingUserAs)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcEInvoiceDocumentSettingUserAs() As Boolean
        ' Follows the ShouldSerialize naming convention that designers find by name. Returning
        ' False keeps the table property out of designer-generated code, since InitClass rebuilds
        ' it.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. An added table is either bound explicitly by the code that adds it
        ' or picked up by a later InitVars, while a removed one must not stay cached.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' XmlSerializer calls this method because it is named in the class's
        ' XmlSchemaProviderAttribute. It returns a complex type holding a wildcard in the set's
        ' namespace, and makes sure the set's full schema is in the caller's schema set.
        Dim ds As ims25291AcEInvoiceDocumentSettingUserAsDM = New ims25291AcEInvoiceDocumentSettingUserAsDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard lets any element from the set's namespace appear inside the type, so the
        ' real structure comes from the schema added to the set below.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A schema for the same target namespace may already be registered. The loop checks each
        ' one byte for byte, so an identical copy is not added twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The schema to look for is written once; each candidate is written into the
                ' second stream in turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the second stream, so a shorter candidate cannot leave
                    ' bytes behind from the previous one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter; only equal-length streams go
                    ' on to the byte loop.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each ReadByte call advances its stream before the comparison. With two
                        ' 500-byte streams that differ at index 120, the loop stops with
                        ' s1.Position at 121, which is not 500, so the candidate is rejected. If
                        ' all bytes match, Position reaches 500.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched, so the schema is
                        ' already present and the type is returned without adding anything.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no registered schema matched, so the set's
        ' schema is added to the caller's set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcEInvoiceDocumentSettingUserAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEInvoiceDocumentSettingUserAsRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass on construction and rebound by InitVars. The row
        ''' properties read and write through these fields, so they must point at columns of this
        ''' very table instance.
        ''' </summary>
        Private columnAcEInvoiceDocumentSettingUserAsID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentSettingUserAsDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentSettingID As Global.System.Data.DataColumn
        
        Private columnAcUserID As Global.System.Data.DataColumn
        
        Private columnDocumentTypeID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnIsEnableAutoReadyToSubmit As Global.System.Data.DataColumn
        
        Private columnIsEnableAutoSubmit As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentFlowID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentFlowDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallFlowDesc As Global.System.Data.DataColumn
        
        Private columnAcUserName As Global.System.Data.DataColumn
        
        Private columnAcUserGroupID As Global.System.Data.DataColumn
        
        Private columnAcUserGroupDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass because the dataset's lookups and schema
            ' reading find the table by this exact string; renaming it here without changing those
            ' literals breaks rebinding.
            Me.TableName = "AcEInvoiceDocumentSettingUserAs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The copy constructor reads table.DataSet, so the source table must belong to a
            ' DataSet or a NullReferenceException results.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source differs from
            ' its own set. Matching values are left to be inherited from the set this table joins.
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
            ' No columns are copied here. Callers rely on a following Merge to create them and on
            ' InitVars to bind the fields.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds columns and rows from the serialization info. InitVars
            ' then binds the column fields by name, because InitClass is not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentSettingUserAsIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column. This column is the table's primary key and carries
                ' the unique constraint.
                Return Me.columnAcEInvoiceDocumentSettingUserAsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentSettingUserAsDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentSettingUserAsDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentSettingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentTypeID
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
        Public ReadOnly Property IsEnableAutoReadyToSubmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableAutoReadyToSubmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableAutoSubmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableAutoSubmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentFlowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentFlowID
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
        Public ReadOnly Property AcEInvoiceDocumentTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentFlowDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentFlowDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentOverallFlowIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentOverallFlowID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEInvoiceDocumentOverallFlowDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEInvoiceDocumentOverallFlowDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcUserGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcUserGroupDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted whose deletion has not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcEInvoiceDocumentSettingUserAsRow
            Get
                ' The cast always holds, because NewRowFromBuilder makes every row of this table a
                ' typed row. An out-of-range index throws from the Rows collection.
                Return CType(Me.Rows(index),AcEInvoiceDocumentSettingUserAsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, after the base events and
        ''' only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceDocumentSettingUserAsRowChanging As AcEInvoiceDocumentSettingUserAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceDocumentSettingUserAsRowChanged As AcEInvoiceDocumentSettingUserAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceDocumentSettingUserAsRowDeleting As AcEInvoiceDocumentSettingUserAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcEInvoiceDocumentSettingUserAsRowDeleted As AcEInvoiceDocumentSettingUserAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcEInvoiceDocumentSettingUserAsRow(ByVal row As AcEInvoiceDocumentSettingUserAsRow)
            ' Adding checks the row against the table's constraints while the set enforces them. A
            ' duplicate AcEInvoiceDocumentSettingUserAsID or a missing required value makes the
            ' add fail.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEInvoiceDocumentSettingUserAsRow( _
                    ByVal AcEInvoiceDocumentSettingUserAsID As String,  _
                    ByVal AcEInvoiceDocumentSettingUserAsDesc As String,  _
                    ByVal AcEInvoiceDocumentSettingID As String,  _
                    ByVal AcUserID As String,  _
                    ByVal DocumentTypeID As String,  _
                    ByVal IsActive As String,  _
                    ByVal IsEnableAutoReadyToSubmit As String,  _
                    ByVal IsEnableAutoSubmit As String,  _
                    ByVal AcEInvoiceDocumentTypeID As String,  _
                    ByVal AcEInvoiceDocumentFlowID As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcEInvoiceDocumentTypeDesc As String,  _
                    ByVal AcEInvoiceDocumentFlowDesc As String,  _
                    ByVal AcEInvoiceDocumentOverallFlowID As String,  _
                    ByVal AcEInvoiceDocumentOverallFlowDesc As String,  _
                    ByVal AcUserName As String,  _
                    ByVal AcUserGroupID As String,  _
                    ByVal AcUserGroupDesc As String) As AcEInvoiceDocumentSettingUserAsRow
            ' NewRow goes through NewRowFromBuilder, so the row is already typed and starts with
            ' the column defaults such as "N", "NA" and "Open".
            Dim rowAcEInvoiceDocumentSettingUserAsRow As AcEInvoiceDocumentSettingUserAsRow = CType(Me.NewRow,AcEInvoiceDocumentSettingUserAsRow)
            ' The array order must match the column order created in InitClass: index 0 is
            ' AcEInvoiceDocumentSettingUserAsID, index 11 CreateDate, index 14 Stamp and index 21
            ' AcUserGroupDesc. Reordering the columns without reordering this array puts values in
            ' the wrong columns or fails type conversion.
            Dim columnValuesArray() As Object = New Object() {AcEInvoiceDocumentSettingUserAsID, AcEInvoiceDocumentSettingUserAsDesc, AcEInvoiceDocumentSettingID, AcUserID, DocumentTypeID, IsActive, IsEnableAutoReadyToSubmit, IsEnableAutoSubmit, AcEInvoiceDocumentTypeID, AcEInvoiceDocumentFlowID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcEInvoiceDocumentTypeDesc, AcEInvoiceDocumentFlowDesc, AcEInvoiceDocumentOverallFlowID, AcEInvoiceDocumentOverallFlowDesc, AcUserName, AcUserGroupID, AcUserGroupDesc}
            ' Assigning ItemArray overwrites the defaults for all 22 positions at once, before the
            ' row joins the table.
            rowAcEInvoiceDocumentSettingUserAsRow.ItemArray = columnValuesArray
            ' The row is validated when it is added, so a constraint failure leaves it detached
            ' and nothing is returned.
            Me.Rows.Add(rowAcEInvoiceDocumentSettingUserAsRow)
            Return rowAcEInvoiceDocumentSettingUserAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEInvoiceDocumentSettingUserAsID(ByVal AcEInvoiceDocumentSettingUserAsID As String) As AcEInvoiceDocumentSettingUserAsRow
            ' Find works only because InitClass made AcEInvoiceDocumentSettingUserAsID the primary
            ' key. It returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {AcEInvoiceDocumentSettingUserAsID}),AcEInvoiceDocumentSettingUserAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As with the dataset's Clone, InitVars points the copy's column fields at the copy's
            ' own columns instead of leaving them unset.
            Dim cln As AcEInvoiceDocumentSettingUserAsDataTable = CType(MyBase.Clone,AcEInvoiceDocumentSettingUserAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base table calls this whenever it needs a fresh table of the same type, for
            ' example while cloning, so copies stay typed.
            Return New AcEInvoiceDocumentSettingUserAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by its name string. A name missing from the collection
            ' leaves that field Nothing, and any row property using it then fails.
            Me.columnAcEInvoiceDocumentSettingUserAsID = MyBase.Columns("AcEInvoiceDocumentSettingUserAsID")
            Me.columnAcEInvoiceDocumentSettingUserAsDesc = MyBase.Columns("AcEInvoiceDocumentSettingUserAsDesc")
            Me.columnAcEInvoiceDocumentSettingID = MyBase.Columns("AcEInvoiceDocumentSettingID")
            Me.columnAcUserID = MyBase.Columns("AcUserID")
            Me.columnDocumentTypeID = MyBase.Columns("DocumentTypeID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnIsEnableAutoReadyToSubmit = MyBase.Columns("IsEnableAutoReadyToSubmit")
            Me.columnIsEnableAutoSubmit = MyBase.Columns("IsEnableAutoSubmit")
            Me.columnAcEInvoiceDocumentTypeID = MyBase.Columns("AcEInvoiceDocumentTypeID")
            Me.columnAcEInvoiceDocumentFlowID = MyBase.Columns("AcEInvoiceDocumentFlowID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcEInvoiceDocumentTypeDesc = MyBase.Columns("AcEInvoiceDocumentTypeDesc")
            Me.columnAcEInvoiceDocumentFlowDesc = MyBase.Columns("AcEInvoiceDocumentFlowDesc")
            Me.columnAcEInvoiceDocumentOverallFlowID = MyBase.Columns("AcEInvoiceDocumentOverallFlowID")
            Me.columnAcEInvoiceDocumentOverallFlowDesc = MyBase.Columns("AcEInvoiceDocumentOverallFlowDesc")
            Me.columnAcUserName = MyBase.Columns("AcUserName")
            Me.columnAcUserGroupID = MyBase.Columns("AcUserGroupID")
            Me.columnAcUserGroupDesc = MyBase.Columns("AcUserGroupDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The columns are added in the order that ItemArray positions follow, and Element
            ' mapping writes each one as a child element in XML.
            Me.columnAcEInvoiceDocumentSettingUserAsID = New Global.System.Data.DataColumn("AcEInvoiceDocumentSettingUserAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentSettingUserAsID)
            Me.columnAcEInvoiceDocumentSettingUserAsDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentSettingUserAsDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentSettingUserAsDesc)
            Me.columnAcEInvoiceDocumentSettingID = New Global.System.Data.DataColumn("AcEInvoiceDocumentSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentSettingID)
            Me.columnAcUserID = New Global.System.Data.DataColumn("AcUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserID)
            Me.columnDocumentTypeID = New Global.System.Data.DataColumn("DocumentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTypeID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnIsEnableAutoReadyToSubmit = New Global.System.Data.DataColumn("IsEnableAutoReadyToSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAutoReadyToSubmit)
            Me.columnIsEnableAutoSubmit = New Global.System.Data.DataColumn("IsEnableAutoSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableAutoSubmit)
            Me.columnAcEInvoiceDocumentTypeID = New Global.System.Data.DataColumn("AcEInvoiceDocumentTypeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeID)
            Me.columnAcEInvoiceDocumentFlowID = New Global.System.Data.DataColumn("AcEInvoiceDocumentFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentFlowID)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' CreateDate and EditDate are Date columns and Stamp is Integer; every other column
            ' holds strings.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcEInvoiceDocumentTypeDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeDesc)
            Me.columnAcEInvoiceDocumentFlowDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentFlowDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentFlowDesc)
            Me.columnAcEInvoiceDocumentOverallFlowID = New Global.System.Data.DataColumn("AcEInvoiceDocumentOverallFlowID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallFlowID)
            Me.columnAcEInvoiceDocumentOverallFlowDesc = New Global.System.Data.DataColumn("AcEInvoiceDocumentOverallFlowDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallFlowDesc)
            Me.columnAcUserName = New Global.System.Data.DataColumn("AcUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserName)
            Me.columnAcUserGroupID = New Global.System.Data.DataColumn("AcUserGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserGroupID)
            Me.columnAcUserGroupDesc = New Global.System.Data.DataColumn("AcUserGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserGroupDesc)
            ' The final True makes this unique constraint the primary key, which is what
            ' FindByAcEInvoiceDocumentSettingUserAsID searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcEInvoiceDocumentSettingUserAsID}, true))
            Me.columnAcEInvoiceDocumentSettingUserAsID.AllowDBNull = false
            ' Unique is set on the column as well as through the constraint above; both refer to
            ' the same single-column key.
            Me.columnAcEInvoiceDocumentSettingUserAsID.Unique = true
            Me.columnAcEInvoiceDocumentSettingUserAsID.Caption = "Record ID"
            ' Values longer than 40 characters are rejected for this key column, so a 41-character
            ' ID cannot be stored.
            Me.columnAcEInvoiceDocumentSettingUserAsID.MaxLength = 40
            ' Required columns like this one have no default value, so a row built through NewRow
            ' must have them filled before it is added.
            Me.columnAcEInvoiceDocumentSettingUserAsDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentSettingUserAsDesc.Caption = "Description"
            Me.columnAcEInvoiceDocumentSettingUserAsDesc.MaxLength = 100
            Me.columnAcEInvoiceDocumentSettingID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentSettingID.Caption = "E-Invoice Document Setting ID"
            Me.columnAcEInvoiceDocumentSettingID.MaxLength = 40
            Me.columnAcUserID.AllowDBNull = false
            Me.columnAcUserID.Caption = "User ID"
            Me.columnAcUserID.MaxLength = 20
            Me.columnDocumentTypeID.AllowDBNull = false
            Me.columnDocumentTypeID.Caption = "Document Type ID"
            Me.columnDocumentTypeID.MaxLength = 40
            ' IsActive is required, limited to one character and has no default, so callers must
            ' always supply it.
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnIsEnableAutoReadyToSubmit.AllowDBNull = false
            Me.columnIsEnableAutoReadyToSubmit.Caption = "Is Enable Auto Ready To Submit"
            ' The default "N" fills this required column on every new row, so NewRow output passes
            ' the non-null rule without an explicit value.
            Me.columnIsEnableAutoReadyToSubmit.DefaultValue = CType("N",String)
            Me.columnIsEnableAutoSubmit.AllowDBNull = false
            Me.columnIsEnableAutoSubmit.Caption = "Is Enable Auto Submit"
            Me.columnIsEnableAutoSubmit.DefaultValue = CType("N",String)
            ' MaxLength 1 limits this flag to a single character.
            Me.columnIsEnableAutoSubmit.MaxLength = 1
            Me.columnAcEInvoiceDocumentTypeID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentTypeID.Caption = "E-Invoice Document Type ID"
            ' The default "NA" fills this required column on new rows, within its 20-character
            ' limit.
            Me.columnAcEInvoiceDocumentTypeID.DefaultValue = CType("NA",String)
            Me.columnAcEInvoiceDocumentTypeID.MaxLength = 20
            Me.columnAcEInvoiceDocumentFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentFlowID.Caption = "E-Invoice Document Flow ID"
            ' The default "Open" fills this required column on new rows; the limit is 100
            ' characters.
            Me.columnAcEInvoiceDocumentFlowID.DefaultValue = CType("Open",String)
            Me.columnAcEInvoiceDocumentFlowID.MaxLength = 100
            ' CreateBy, CreateDate, EditBy and EditDate are the only four columns left nullable,
            ' which is why the row class has Is…Null and Set…Null helpers for exactly these.
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required but has no default, so it must be set explicitly before the row is
            ' added.
            Me.columnStamp.AllowDBNull = false
            Me.columnAcEInvoiceDocumentTypeDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentTypeDesc.Caption = "E-Invoice Document Type Description"
            Me.columnAcEInvoiceDocumentTypeDesc.MaxLength = 100
            Me.columnAcEInvoiceDocumentFlowDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentFlowDesc.Caption = "E-Invoice Document Flow Description"
            Me.columnAcEInvoiceDocumentFlowDesc.MaxLength = 100
            Me.columnAcEInvoiceDocumentOverallFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentOverallFlowID.Caption = "E-Invoice Document Overall Flow ID"
            Me.columnAcEInvoiceDocumentOverallFlowID.MaxLength = 100
            Me.columnAcEInvoiceDocumentOverallFlowDesc.AllowDBNull = false
            Me.columnAcEInvoiceDocumentOverallFlowDesc.Caption = "E-Invoice Document Overall Flow Description"
            Me.columnAcEInvoiceDocumentOverallFlowDesc.MaxLength = 100
            ' The user and group name columns are required too, so a row needs these descriptive
            ' values filled in as well as the IDs.
            Me.columnAcUserName.AllowDBNull = false
            Me.columnAcUserName.Caption = "User Name"
            Me.columnAcUserName.MaxLength = 100
            Me.columnAcUserGroupID.AllowDBNull = false
            Me.columnAcUserGroupID.Caption = "User Group ID"
            Me.columnAcUserGroupID.MaxLength = 20
            Me.columnAcUserGroupDesc.AllowDBNull = false
            Me.columnAcUserGroupDesc.Caption = "User Group Description"
            Me.columnAcUserGroupDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEInvoiceDocumentSettingUserAsRow() As AcEInvoiceDocumentSettingUserAsRow
            ' The returned row is detached. It is counted and found only after
            ' AddAcEInvoiceDocumentSettingUserAsRow or Rows.Add.
            Return CType(Me.NewRow,AcEInvoiceDocumentSettingUserAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base calls this for every new row. Returning the typed row is what makes the
            ' casts in Item, the events and the finders succeed.
            Return New AcEInvoiceDocumentSettingUserAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which row class this table produces, so typed row arrays use the
            ' right element type.
            Return GetType(AcEInvoiceDocumentSettingUserAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event wraps the same row and action for
            ' subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEInvoiceDocumentSettingUserAsRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceDocumentSettingUserAsRowChanged(Me, New AcEInvoiceDocumentSettingUserAsRowChangeEvent(CType(e.Row,AcEInvoiceDocumentSettingUserAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so a handler that throws here can
            ' stop the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEInvoiceDocumentSettingUserAsRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceDocumentSettingUserAsRowChanging(Me, New AcEInvoiceDocumentSettingUserAsRowChangeEvent(CType(e.Row,AcEInvoiceDocumentSettingUserAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleted fires after the row is marked deleted; its current values can then no longer
            ' be read through the typed properties.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEInvoiceDocumentSettingUserAsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceDocumentSettingUserAsRowDeleted(Me, New AcEInvoiceDocumentSettingUserAsRowChangeEvent(CType(e.Row,AcEInvoiceDocumentSettingUserAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEInvoiceDocumentSettingUserAsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEInvoiceDocumentSettingUserAsRowDeleting(Me, New AcEInvoiceDocumentSettingUserAsRowChangeEvent(CType(e.Row,AcEInvoiceDocumentSettingUserAsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEInvoiceDocumentSettingUserAsRow(ByVal row As AcEInvoiceDocumentSettingUserAsRow)
            ' Rows.Remove takes the row out of the collection outright instead of marking it
            ' Deleted, so no pending deletion stays behind.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' XmlSerializer calls this through the table's XmlSchemaProviderAttribute. It
            ' describes a table element made of an optional, repeatable schema part followed by
            ' exactly one diffgram part, and registers the dataset schema like the dataset's own
            ' method does.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25291AcEInvoiceDocumentSettingUserAsDM = New ims25291AcEInvoiceDocumentSettingUserAsDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema part optional and
            ' unbounded; Lax processing validates it only where a definition is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' which carries the rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes record the set's namespace and the table type name, so a reader
            ' can match the payload to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcEInvoiceDocumentSettingUserAsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The same byte-for-byte check as in the dataset's schema method keeps an identical
            ' schema from being added twice under one namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Each candidate is written into an emptied second stream before
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' As above, the loop ends at s1's end only when every byte matched;
                            ' any mismatch leaves the position short of the length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every exit, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema for the namespace matched, so the dataset schema
            ' is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcEInvoiceDocumentSettingUserAsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed reference to the owning table, so each property reaches its column through
        ''' the table's fields without casting Table every time.
        ''' </summary>
        Private tableAcEInvoiceDocumentSettingUserAs As AcEInvoiceDocumentSettingUserAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder always comes from this table's NewRowFromBuilder, so the cast matches
            ' the table's actual type.
            Me.tableAcEInvoiceDocumentSettingUserAs = CType(Me.Table,AcEInvoiceDocumentSettingUserAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentSettingUserAsID() As String
            Get
                ' Required columns have no Try block. If the value is DBNull, for example on a row
                ' whose required field was never set, the String conversion throws
                ' InvalidCastException directly.
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentSettingUserAsIDColumn),String)
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so the column's type, length and
                ' null rules apply to the new value.
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentSettingUserAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentSettingUserAsDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentSettingUserAsDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentSettingUserAsDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentSettingID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentSettingIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentSettingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTypeID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.DocumentTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.DocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                ' Returns the one-character string as stored; nothing here converts it to a
                ' Boolean, so callers compare the text themselves.
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableAutoReadyToSubmit() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.IsEnableAutoReadyToSubmitColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.IsEnableAutoReadyToSubmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableAutoSubmit() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.IsEnableAutoSubmitColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.IsEnableAutoSubmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentTypeIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                ' Nullable columns wrap the cast. An InvalidCastException, which DBNull causes, is
                ' rethrown as StrongTypingException naming the column, with the original kept as
                ' the inner exception.
                Try 
                    Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcEInvoiceDocumentSettingUserAs' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' The setter takes only a String. To store DBNull, callers use SetCreateByNull
                ' instead.
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' A Date cannot hold DBNull, so reading a null CreateDate always throws.
                    ' Callers should check IsCreateDateNull first.
                    Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcEInvoiceDocumentSettingUserAs' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcEInvoiceDocumentSettingUserAs' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Reading a null EditDate throws StrongTypingException in the same way, so
                    ' IsEditDateNull should be checked before reading.
                    Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcEInvoiceDocumentSettingUserAs' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is required, so the value is cast without a guard. A DBNull here throws
                ' InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentTypeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentFlowDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentFlowDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentOverallFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentOverallFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallFlowDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentOverallFlowDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcEInvoiceDocumentOverallFlowDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserName() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserNameColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserGroupID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcUserGroupDesc() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserGroupDescColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceDocumentSettingUserAs.AcUserGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' IsNull checks the current value for DBNull. This is the safe check before reading
            ' CreateBy.
            Return Me.IsNull(Me.tableAcEInvoiceDocumentSettingUserAs.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Convert.DBNull can be stored because InitClass left AllowDBNull at its default for
            ' this column; the same call on a required column would be refused.
            Me(Me.tableAcEInvoiceDocumentSettingUserAs.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceDocumentSettingUserAs.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Clears CreateDate to DBNull; afterwards IsCreateDateNull returns True and the
            ' CreateDate getter throws.
            Me(Me.tableAcEInvoiceDocumentSettingUserAs.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceDocumentSettingUserAs.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Clears EditBy to DBNull, which is allowed because this column was not marked
            ' required.
            Me(Me.tableAcEInvoiceDocumentSettingUserAs.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcEInvoiceDocumentSettingUserAs.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Clears EditDate to DBNull; afterwards the EditDate getter throws until a date is
            ' stored again.
            Me(Me.tableAcEInvoiceDocumentSettingUserAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcEInvoiceDocumentSettingUserAsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed in the constructor and exposed read-only, so handlers
        ''' cannot swap them.
        ''' </summary>
        Private eventRow As AcEInvoiceDocumentSettingUserAsRow
        
        ''' <summary>
        ''' Holds the DataRowAction from the base event, for example Add, Change or Delete, passed
        ''' through unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcEInvoiceDocumentSettingUserAsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the same row instance the table is acting on, not a copy, so handlers see its
            ' live values.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcEInvoiceDocumentSettingUserAsRow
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
    
    ''' <summary>
    ''' Signature shared by the table's four row events. The table passes itself as sender and wraps
    ''' the row and action in the typed argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcEInvoiceDocumentSettingUserAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcEInvoiceDocumentSettingUserAsRowChangeEvent)
End Class

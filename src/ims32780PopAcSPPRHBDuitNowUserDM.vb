'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims32780PopAcSPPRHBDuitNowUserDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims32780PopAcSPPRHBDuitNowUserDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcSPPRHBDuitNowUser As Acvw_popAcSPPRHBDuitNowUserDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Creates an empty instance that already holds the single typed table, built by InitClass.
    ''' Tables and Relations change handlers are attached after InitClass runs, so adding the
    ''' default table does not trigger SchemaChanged. After that, any later removal of a table or
    ''' relation re-syncs the typed table field through InitVars.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket schema construction so that the table and its settings are
        ' applied as one initialization step. Calling InitClass outside this bracket would apply
        ' each setting immediately as it is made.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance is shared by both collections. SchemaChanged reacts the same way
        ' whichever collection raised the event, so a single handler is enough.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds an instance from serialization data. The binary path trusts the base class to
    ''' restore tables and rows. The XML path reads the schema string from the payload, rebuilds the
    ''' schema, then loads row data through GetSerializationData. Change handlers are attached only
    ''' after the schema exists, so building it does not fire SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the base constructor not to build the schema itself. The
        ' branches below build the schema, so this constructor never runs InitClass.
        MyBase.New(info, context, false)
        ' In binary form the base constructor has already restored the table as its typed class.
        ' That table's own deserialization constructor has already bound its column fields. So
        ' InitVars(false) only rebinds the table field here and skips rebinding the columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XSD string stored under the XmlSchema key. It is parsed below
        ' in one of two ways, depending on the detected serialization mode.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is read into a throwaway untyped DataSet first. Its
        ' matching table is then wrapped in the typed class, and its dataset-level settings are
        ' copied onto this instance before merging.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the payload has no table of this name, nothing is added here. The InitVars call
            ' below then leaves the typed table field as Nothing, and the
            ' Acvw_popAcSPPRHBDuitNowUser property returns Nothing.
            If (Not (ds.Tables("Acvw_popAcSPPRHBDuitNowUser")) Is Nothing) Then
                ' The copy constructor carries over only table-level settings such as name, prefix
                ' and capacity, and no columns. The columns arrive through the Merge below.
                MyBase.Tables.Add(New Acvw_popAcSPPRHBDuitNowUserDataTable(ds.Tables("Acvw_popAcSPPRHBDuitNowUser")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before Merge, so the merge runs with the same
            ' constraint checking as the source schema.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add creates, in this dataset's tables, any columns
            ' and constraints found only in ds. This is how the empty typed table receives its
            ' columns. The false argument means changes are not preserved over existing values.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless overload passes True. That rebinds both the table field and the
            ' table's column fields to the columns that Merge just created.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema string is read straight into this instance, without
            ' the wrap-and-merge step used above.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place on either path. Loading rows before
        ' their columns existed would leave nowhere to put the values.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Acvw_popAcSPPRHBDuitNowUser() As Acvw_popAcSPPRHBDuitNowUserDataTable
        Get
            ' Returns whatever InitVars last bound. The value can be Nothing after deserialization
            ' or a read that brought no table of this name, or after that table was removed from
            ' Tables.
            Return Me.tableAcvw_popAcSPPRHBDuitNowUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reads the private field rather than the base value. Clone therefore copies it
            ' explicitly to the new instance.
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
            ' Tables is shadowed only to mark it Hidden for designer serialization. It returns the
            ' same collection as the base, so adds and removes made through it still raise the
            ' CollectionChanged events that drive SchemaChanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Shadowed for the same designer-visibility reason as Tables. The dataset defines no
            ' relations of its own.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Builds the default schema, with one empty typed table, inside a BeginInit/EndInit
        ' bracket. Unlike the public constructor, it attaches no change handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies schema but no rows, and returns an instance of this same type, so
        ' the CType succeeds.
        Dim cln As ims32780PopAcSPPRHBDuitNowUserDM = CType(MyBase.Clone,ims32780PopAcSPPRHBDuitNowUserDM)
        ' Rebinds the clone's typed table field to the clone's own table. Without this the field
        ' could be Nothing, or refer to a table the clone does not own.
        cln.InitVars
        ' The mode sits in a private field of this class, so it is carried over explicitly after
        ' the base Clone has run.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False stops the designer from writing the Tables collection into designer
        ' code; the schema is rebuilt by InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, but for the Relations collection, which InitClass never
        ' populates.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reads this dataset from XML, as when it is embedded in another serialized object. The
        ' mode is detected from the incoming reader, not from this instance's
        ' SchemaSerializationMode setting.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the table that InitClass created, before a table of the same name is
            ' added from ds. Without it, adding the wrapped table below would collide with the
            ' existing name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole XML, schema and data together, is read into a throwaway untyped DataSet.
            ' Merge then copies both into this instance.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Acvw_popAcSPPRHBDuitNowUser")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcSPPRHBDuitNowUserDataTable(ds.Tables("Acvw_popAcSPPRHBDuitNowUser")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge brings over the columns, through MissingSchemaAction.Add, and then the rows of
            ' the table. Duplicate key values in the incoming rows would break the key constraint
            ' when constraints are enforced.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the schema this instance already has.
            ' InitVars then rebinds the fields in case reading changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written into memory and then parsed back as an XmlSchema object, so
        ' callers get an object model rather than text.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream to the start; without this the reader would begin at the end of the
        ' written schema and find nothing to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Convenience overload that rebinds both the table field and the table's column fields. It
        ' is used after Clone, merges, XML reads and table removals.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The typed table is found by its fixed name. If Tables has no table of that name, the
        ' lookup yields Nothing and the field becomes Nothing. If a table of that name exists but
        ' is a plain DataTable, the CType throws an InvalidCastException.
        Me.tableAcvw_popAcSPPRHBDuitNowUser = CType(MyBase.Tables("Acvw_popAcSPPRHBDuitNowUser"),Acvw_popAcSPPRHBDuitNowUserDataTable)
        ' Passing False skips rebinding the table's column fields. The binary deserialization path
        ' relies on this, because there the table has already bound its own columns.
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcSPPRHBDuitNowUser) Is Nothing) Then
                Me.tableAcvw_popAcSPPRHBDuitNowUser.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' These values define the empty default schema. DataSetName also serves as the XML root
        ' element name; the class carries an XmlRoot attribute with that same name.
        Me.DataSetName = "ims32780PopAcSPPRHBDuitNowUserDM"
        Me.Prefix = ""
        ' With EnforceConstraints on, the key constraint built in the table's InitClass is checked
        ' whenever rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' A new typed table is created and added to the base collection, and the field keeps its
        ' own reference to it. This runs before any change handler is attached, so SchemaChanged
        ' is not triggered by the add.
        Me.tableAcvw_popAcSPPRHBDuitNowUser = New Acvw_popAcSPPRHBDuitNowUserDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcSPPRHBDuitNowUser)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcSPPRHBDuitNowUser() As Boolean
        ' Found by the ShouldSerialize naming convention for the Acvw_popAcSPPRHBDuitNowUser
        ' property. Returning False keeps the designer from emitting code for it.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. After a table is removed, InitVars resets the field, to Nothing if
        ' the typed table itself was the one removed, so no stale reference is kept. Adds are
        ' ignored, because every add path shown calls InitVars itself afterward.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named by the XmlSchemaProvider attribute on the class, for XML serialization tooling that
    ''' needs a schema type. It returns a complex type holding a single wildcard in this dataset's
    ''' namespace. It also places the dataset's full schema in xs, unless an identical schema is
    ''' already registered for the same target namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is created only to obtain the default namespace and schema. Its data is
        ' not used.
        Dim ds As ims32780PopAcSPPRHBDuitNowUserDM = New ims32780PopAcSPPRHBDuitNowUserDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Other schemas may already be registered under the same namespace. They are compared with
        ' this one as serialized bytes, to avoid adding a duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The dataset's own schema is serialized once into s1. Each candidate is then
                ' serialized into s2 and compared against it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written, so bytes from the
                    ' previous candidate cannot leak into the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different byte lengths are skipped without reading them.
                    ' Byte-by-byte comparison only starts when the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop advances both streams together and stops at the first differing
                        ' byte, or when s1 is exhausted. For example, with two 100-byte schemas
                        ' that first differ at byte 40, reading stops with s1 at position 41. That
                        ' is short of 100, so the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When s1 has been read to its end, the candidate counts as identical. The
                        ' type is returned without adding dsSchema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit path, including the early Return inside the loop, so both
                ' memory streams are closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when no identical schema was found, or when the namespace was absent
        ' from xs. The dataset's schema is then registered before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events that the table raises. Handlers receive the
    ''' typed row together with the DataRowAction that triggered the event.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_popAcSPPRHBDuitNowUserRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcSPPRHBDuitNowUserRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Acvw_popAcSPPRHBDuitNowUserDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcSPPRHBDuitNowUserRow)
        
        ''' <summary>
        ''' These column fields are created by InitClass and rebound by name in InitVars. Each one
        ''' stays Nothing if its column is missing from the table, for example in a table built by
        ''' the copy constructor before Merge has added columns.
        ''' </summary>
        Private columnAcSPPRHBDuitNowUserID As Global.System.Data.DataColumn
        
        Private columnAcBRIRERELStoreID As Global.System.Data.DataColumn
        
        Private columnAcBRIRERELStoreDesc As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnItemRemark1 As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientID As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientSecret As Global.System.Data.DataColumn
        
        Private columnBRIRERELRoleID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowMerchantID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowOutletID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowOutletName As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowManagerID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowManagerName As Global.System.Data.DataColumn
        
        Private columnIsValidBRIRERELClientID As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientIDValidateDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before InitClass, so the table already has its fixed name when the
        ''' columns and the key constraint are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcSPPRHBDuitNowUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell from an untyped table read from a schema. Only table-level
        ''' settings are copied, with no columns, constraints or rows. The caller must add the shell
        ''' to a dataset and merge so that columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when the table overrides its dataset, so settings inherited
            ' from the dataset stay inherited. For example, with dataset CaseSensitive False and
            ' table True, the shell is set to True; if both are False, nothing is set. The source
            ' table must belong to a DataSet, or this line fails on a null reference.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, which are culture names. Two
            ' culture objects with the same name therefore count as equal here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialization data. InitVars
            ' then binds the typed column fields to the restored columns, by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These accessors return the column objects bound in InitClass or InitVars. The typed row
        ''' properties use them as indexers, so a Nothing here makes the matching row property fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSPPRHBDuitNowUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSPPRHBDuitNowUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBRIRERELStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBRIRERELStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBRIRERELStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBRIRERELStoreDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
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
        Public ReadOnly Property ItemRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark1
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
        Public ReadOnly Property BRIRERELClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BRIRERELClientSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELClientSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BRIRERELRoleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELRoleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowMerchantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowMerchantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowOutletIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowOutletID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowOutletNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowOutletName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowManagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowManagerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RHBDuitNowManagerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRHBDuitNowManagerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsValidBRIRERELClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsValidBRIRERELClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BRIRERELClientIDValidateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRIRERELClientIDValidateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count, and so includes rows marked deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcSPPRHBDuitNowUserRow
            Get
                ' The index is passed straight to Rows, so an out-of-range index throws there. The
                ' cast to the typed row succeeds because NewRowFromBuilder creates only typed
                ' rows.
                Return CType(Me.Rows(index),Acvw_popAcSPPRHBDuitNowUserRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events mirror the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. They pass the row already cast to its typed class; the overrides below raise
        ''' them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSPPRHBDuitNowUserRowChanging As Acvw_popAcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSPPRHBDuitNowUserRowChanged As Acvw_popAcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSPPRHBDuitNowUserRowDeleting As Acvw_popAcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSPPRHBDuitNowUserRowDeleted As Acvw_popAcSPPRHBDuitNowUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcSPPRHBDuitNowUserRow(ByVal row As Acvw_popAcSPPRHBDuitNowUserRow)
            ' The row must have been created by this table's NewRow and not added yet. Adding it
            ' checks the key constraint and the non-null rules.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcSPPRHBDuitNowUserRow( _
                    ByVal AcSPPRHBDuitNowUserID As String,  _
                    ByVal AcBRIRERELStoreID As String,  _
                    ByVal AcBRIRERELStoreDesc As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal IsActive As String,  _
                    ByVal BRIRERELClientID As String,  _
                    ByVal BRIRERELClientSecret As String,  _
                    ByVal BRIRERELRoleID As String,  _
                    ByVal RHBDuitNowMerchantID As String,  _
                    ByVal RHBDuitNowOutletID As String,  _
                    ByVal RHBDuitNowOutletName As String,  _
                    ByVal RHBDuitNowManagerID As String,  _
                    ByVal RHBDuitNowManagerName As String,  _
                    ByVal IsValidBRIRERELClientID As String,  _
                    ByVal BRIRERELClientIDValidateDate As Date) As Acvw_popAcSPPRHBDuitNowUserRow
            ' NewRow gives a detached row of the typed class, filled with the columns' defaults.
            Dim rowAcvw_popAcSPPRHBDuitNowUserRow As Acvw_popAcSPPRHBDuitNowUserRow = CType(Me.NewRow,Acvw_popAcSPPRHBDuitNowUserRow)
            ' The array order must match the column order set in InitClass, because ItemArray
            ' assigns values by position. For example, element 3 goes to ItemNo and element 17 to
            ' the validate date. Reordering columns without reordering this array would put values
            ' into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {AcSPPRHBDuitNowUserID, AcBRIRERELStoreID, AcBRIRERELStoreDesc, ItemNo, ItemDisplaySeq, AcCompanyID, ItemRemark1, IsActive, BRIRERELClientID, BRIRERELClientSecret, BRIRERELRoleID, RHBDuitNowMerchantID, RHBDuitNowOutletID, RHBDuitNowOutletName, RHBDuitNowManagerID, RHBDuitNowManagerName, IsValidBRIRERELClientID, BRIRERELClientIDValidateDate}
            ' Assigning ItemArray converts each value to its column's type. This overload takes
            ' ItemNo, ItemDisplaySeq and the validate date as value types, so it cannot leave
            ' those three columns DBNull; use NewRow together with the Set...Null methods for
            ' that.
            rowAcvw_popAcSPPRHBDuitNowUserRow.ItemArray = columnValuesArray
            ' A duplicate or missing key value makes this Add throw, and the row is not added. The
            ' method returns the row so the caller can keep editing it.
            Me.Rows.Add(rowAcvw_popAcSPPRHBDuitNowUserRow)
            Return rowAcvw_popAcSPPRHBDuitNowUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSPPRHBDuitNowUserID(ByVal AcSPPRHBDuitNowUserID As String) As Acvw_popAcSPPRHBDuitNowUserRow
            ' Find searches by the primary key declared in InitClass. It returns Nothing when no
            ' row has that value, so callers must test the result before using it.
            Return CType(Me.Rows.Find(New Object() {AcSPPRHBDuitNowUserID}),Acvw_popAcSPPRHBDuitNowUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies its schema but no
            ' rows. InitVars then rebinds the clone's column fields to its own columns rather than
            ' to this table's.
            Dim cln As Acvw_popAcSPPRHBDuitNowUserDataTable = CType(MyBase.Clone,Acvw_popAcSPPRHBDuitNowUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new instance, for example during
            ' Clone. Returning the typed class keeps clones typed.
            Return New Acvw_popAcSPPRHBDuitNowUserDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name, so a column name changed here but not in
            ' InitClass, or the reverse, leaves its field Nothing.
            Me.columnAcSPPRHBDuitNowUserID = MyBase.Columns("AcSPPRHBDuitNowUserID")
            Me.columnAcBRIRERELStoreID = MyBase.Columns("AcBRIRERELStoreID")
            Me.columnAcBRIRERELStoreDesc = MyBase.Columns("AcBRIRERELStoreDesc")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnBRIRERELClientID = MyBase.Columns("BRIRERELClientID")
            Me.columnBRIRERELClientSecret = MyBase.Columns("BRIRERELClientSecret")
            Me.columnBRIRERELRoleID = MyBase.Columns("BRIRERELRoleID")
            Me.columnRHBDuitNowMerchantID = MyBase.Columns("RHBDuitNowMerchantID")
            Me.columnRHBDuitNowOutletID = MyBase.Columns("RHBDuitNowOutletID")
            Me.columnRHBDuitNowOutletName = MyBase.Columns("RHBDuitNowOutletName")
            Me.columnRHBDuitNowManagerID = MyBase.Columns("RHBDuitNowManagerID")
            Me.columnRHBDuitNowManagerName = MyBase.Columns("RHBDuitNowManagerName")
            Me.columnIsValidBRIRERELClientID = MyBase.Columns("IsValidBRIRERELClientID")
            Me.columnBRIRERELClientIDValidateDate = MyBase.Columns("BRIRERELClientIDValidateDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their positions. That order must match
            ' the array in AddAcvw_popAcSPPRHBDuitNowUserRow and the parameter order of that
            ' method.
            Me.columnAcSPPRHBDuitNowUserID = New Global.System.Data.DataColumn("AcSPPRHBDuitNowUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSPPRHBDuitNowUserID)
            Me.columnAcBRIRERELStoreID = New Global.System.Data.DataColumn("AcBRIRERELStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBRIRERELStoreID)
            Me.columnAcBRIRERELStoreDesc = New Global.System.Data.DataColumn("AcBRIRERELStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBRIRERELStoreDesc)
            ' ItemNo is an Integer column, ItemDisplaySeq a Decimal column, and the validate date
            ' a Date column; every other column holds strings. These types decide the casts used
            ' in the row getters.
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnBRIRERELClientID = New Global.System.Data.DataColumn("BRIRERELClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELClientID)
            Me.columnBRIRERELClientSecret = New Global.System.Data.DataColumn("BRIRERELClientSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELClientSecret)
            Me.columnBRIRERELRoleID = New Global.System.Data.DataColumn("BRIRERELRoleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELRoleID)
            Me.columnRHBDuitNowMerchantID = New Global.System.Data.DataColumn("RHBDuitNowMerchantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowMerchantID)
            Me.columnRHBDuitNowOutletID = New Global.System.Data.DataColumn("RHBDuitNowOutletID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowOutletID)
            Me.columnRHBDuitNowOutletName = New Global.System.Data.DataColumn("RHBDuitNowOutletName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowOutletName)
            Me.columnRHBDuitNowManagerID = New Global.System.Data.DataColumn("RHBDuitNowManagerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowManagerID)
            Me.columnRHBDuitNowManagerName = New Global.System.Data.DataColumn("RHBDuitNowManagerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRHBDuitNowManagerName)
            Me.columnIsValidBRIRERELClientID = New Global.System.Data.DataColumn("IsValidBRIRERELClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsValidBRIRERELClientID)
            Me.columnBRIRERELClientIDValidateDate = New Global.System.Data.DataColumn("BRIRERELClientIDValidateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRIRERELClientIDValidateDate)
            ' The last argument marks this unique constraint as the table's primary key. Find
            ' relies on it, and adding a second row with the same key value throws.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcShelfType", New Global.System.Data.DataColumn() {Me.columnAcSPPRHBDuitNowUserID}, true))
            ' The key column cannot be DBNull. That is why its row getter has no DBNull handling
            ' and there is no IsNull/SetNull pair for it.
            Me.columnAcSPPRHBDuitNowUserID.AllowDBNull = false
            Me.columnAcSPPRHBDuitNowUserID.Unique = true
            Me.columnAcSPPRHBDuitNowUserID.Caption = "RHB DuitNow User ID"
            ' Values longer than 40 characters are rejected when assigned to the key column. No
            ' other column has a length limit set here.
            Me.columnAcSPPRHBDuitNowUserID.MaxLength = 40
            ' The store ID is also required. Like the key, it has no null pair on the row, and
            ' adding a row with no store ID throws.
            Me.columnAcBRIRERELStoreID.AllowDBNull = false
            Me.columnAcBRIRERELStoreID.Caption = "BRIREREL Store ID"
            ' Captions are display labels only. They have no effect on the column names used for
            ' lookup, XML or the key constraint.
            Me.columnAcBRIRERELStoreDesc.Caption = "BRIREREL Store Description"
            Me.columnItemNo.Caption = "Item No"
            Me.columnItemDisplaySeq.Caption = "Item Display Seq"
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnItemRemark1.Caption = "Item Remark 1"
            Me.columnIsActive.Caption = "Is Active"
            Me.columnBRIRERELClientID.Caption = "BRIREREL Client ID"
            Me.columnBRIRERELClientSecret.Caption = "BRIREREL Client Secret"
            Me.columnBRIRERELRoleID.Caption = "BRIREREL Role ID"
            Me.columnRHBDuitNowMerchantID.Caption = "RHB DuitNow Merchant ID"
            Me.columnRHBDuitNowOutletID.Caption = "RHB DuitNow Outlet ID"
            Me.columnRHBDuitNowOutletName.Caption = "RHB DuitNow Outlet Name"
            Me.columnRHBDuitNowManagerID.Caption = "RHB DuitNow Manager ID"
            Me.columnRHBDuitNowManagerName.Caption = "RHB DuitNow Manager Name"
            Me.columnIsValidBRIRERELClientID.Caption = "Is Valid BRIREREL Client ID"
            Me.columnBRIRERELClientIDValidateDate.Caption = "BRIREREL Client ID Validate Date"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcSPPRHBDuitNowUserRow() As Acvw_popAcSPPRHBDuitNowUserRow
            ' Returns a detached typed row. It becomes part of the table only when passed to
            ' AddAcvw_popAcSPPRHBDuitNowUserRow, and the key and store ID must be set before that
            ' call.
            Return CType(Me.NewRow,Acvw_popAcSPPRHBDuitNowUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this to create each row, which is why every row in this table
            ' can be cast to the typed row class.
            Return New Acvw_popAcSPPRHBDuitNowUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table holds, to match NewRowFromBuilder.
            Return GetType(Acvw_popAcSPPRHBDuitNowUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event is raised first. The typed event follows only when a handler exists,
            ' because the hidden event field is Nothing when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcSPPRHBDuitNowUserRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSPPRHBDuitNowUserRowChanged(Me, New Acvw_popAcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,Acvw_popAcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed. A handler on either the base or the typed event
            ' that throws here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcSPPRHBDuitNowUserRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSPPRHBDuitNowUserRowChanging(Me, New Acvw_popAcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,Acvw_popAcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After a delete, the row in the event is in the Deleted state. Its current values can
            ' no longer be read through the typed properties.
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcSPPRHBDuitNowUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSPPRHBDuitNowUserRowDeleted(Me, New Acvw_popAcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,Acvw_popAcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers can still read its values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcSPPRHBDuitNowUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSPPRHBDuitNowUserRowDeleting(Me, New Acvw_popAcSPPRHBDuitNowUserRowChangeEvent(CType(e.Row,Acvw_popAcSPPRHBDuitNowUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcSPPRHBDuitNowUserRow(ByVal row As Acvw_popAcSPPRHBDuitNowUserRow)
            ' Rows.Remove takes the row out of the table entirely, rather than marking it deleted
            ' for later update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute on this table class. It describes a standalone
        ''' serialized table as XML Schema content followed by one diffgram, and it registers the
        ''' dataset's schema in xs under the same byte-for-byte duplicate check as
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims32780PopAcSPPRHBDuitNowUserDM = New ims32780PopAcSPPRHBDuitNowUserDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none, validated laxly. This holds the inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The two fixed attributes record the dataset's namespace and the typed table class
            ' name. A fresh dataset instance supplies the default namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_popAcSPPRHBDuitNowUserDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: an identical, already-registered
            ' schema means the type is returned without adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate is written, so every comparison is
                        ' against one schema's bytes only.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1. Only a run
                            ' that reaches the end of s1 counts as a match below.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit path, including the early Return from the loop, so both
                    ' streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when nothing identical was found or the namespace was new. The
            ' dataset's schema is then registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Acvw_popAcSPPRHBDuitNowUserRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed parent table, set once in the constructor. Every property uses it to reach
        ''' its column objects.
        ''' </summary>
        Private tableAcvw_popAcSPPRHBDuitNowUser As Acvw_popAcSPPRHBDuitNowUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because these rows are created only by the typed table's
            ' NewRowFromBuilder.
            Me.tableAcvw_popAcSPPRHBDuitNowUser = CType(Me.Table,Acvw_popAcSPPRHBDuitNowUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSPPRHBDuitNowUserID() As String
            Get
                ' The key column disallows DBNull, so this getter has no DBNull handling. Setting
                ' a value here still goes through the key's uniqueness and length checks.
                Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcSPPRHBDuitNowUserIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcSPPRHBDuitNowUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBRIRERELStoreID() As String
            Get
                ' The store ID is also non-null, so like the key it is read without a try block.
                Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcBRIRERELStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcBRIRERELStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBRIRERELStoreDesc() As String
            Get
                ' DBNull cannot be cast to String, so the cast failure is rethrown as
                ' StrongTypingException with the original as inner exception. Check
                ' IsAcBRIRERELStoreDescNull before reading.
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcBRIRERELStoreDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcBRIRERELStoreDesc' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcBRIRERELStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Try 
                    ' A DBNull value makes this Integer cast fail, and the failure is rethrown as
                    ' StrongTypingException. Call IsItemNoNull first to tell an unset value from a
                    ' real number.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNo' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Try 
                    ' Same pattern as ItemNo, for the Decimal column: DBNull throws, so test
                    ' IsItemDisplaySeqNull before reading.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemDisplaySeqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDisplaySeq' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Try 
                    ' A DBNull company ID throws StrongTypingException, not Nothing. Check
                    ' IsAcCompanyIDNull before reading it.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    ' Rows added without a remark hold DBNull here, and reading them throws. Use
                    ' IsItemRemark1Null to guard the read.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Try 
                    ' IsActive is a string column like IsValidBRIRERELClientID, and DBNull throws on
                    ' read here.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRIRERELClientID() As String
            Get
                Try 
                    ' A DBNull client ID throws on read. Guard the read with
                    ' IsBRIRERELClientIDNull.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientID' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRIRERELClientSecret() As String
            Get
                Try 
                    ' Reading this when it is DBNull throws StrongTypingException. Use
                    ' IsBRIRERELClientSecretNull to tell an unset value apart.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientSecret' in table 'Acvw_popAcSPPRHBDuitNowUser' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRIRERELRoleID() As String
            Get
                Try 
                    ' Same DBNull guard applies: test IsBRIRERELRoleIDNull before reading.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELRoleID' in table 'Acvw_popAcSPPRHBDuitNowUser' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowMerchantID() As String
            Get
                Try 
                    ' Reading DBNull here throws StrongTypingException, with the failed cast as
                    ' the inner exception.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowMerchantID' in table 'Acvw_popAcSPPRHBDuitNowUser"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowOutletID() As String
            Get
                Try 
                    ' DBNull throws on read; IsRHBDuitNowOutletIDNull tells whether a value is
                    ' present.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowOutletID' in table 'Acvw_popAcSPPRHBDuitNowUser' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowOutletName() As String
            Get
                Try 
                    ' DBNull throws on read; use IsRHBDuitNowOutletNameNull first.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowOutletName' in table 'Acvw_popAcSPPRHBDuitNowUser"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowManagerID() As String
            Get
                Try 
                    ' DBNull throws on read; use IsRHBDuitNowManagerIDNull first.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowManagerID' in table 'Acvw_popAcSPPRHBDuitNowUser'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowManagerName() As String
            Get
                Try 
                    ' DBNull throws on read; use IsRHBDuitNowManagerNameNull first.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowManagerName' in table 'Acvw_popAcSPPRHBDuitNowUser"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsValidBRIRERELClientID() As String
            Get
                Try 
                    ' This flag is stored as a string, not a Boolean, and DBNull throws on read.
                    ' Test IsIsValidBRIRERELClientIDNull before comparing its value.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsValidBRIRERELClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsValidBRIRERELClientID' in table 'Acvw_popAcSPPRHBDuitNowUser'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsValidBRIRERELClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRIRERELClientIDValidateDate() As Date
            Get
                Try 
                    ' A DBNull validate date throws instead of returning Date.MinValue. Check
                    ' IsBRIRERELClientIDValidateDateNull before reading.
                    Return CType(Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientIDValidateDate' in table 'Acvw_popAcSPPRHBDuitNowU"& _ 
                            "ser' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a Date always stores a value; to clear the column, use
                ' SetBRIRERELClientIDValidateDateNull instead.
                Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcBRIRERELStoreDescNull() As Boolean
            ' Each Is...Null and Set...Null pair lets callers test for and store DBNull without
            ' going through the throwing typed getter. Only the nullable columns have such pairs.
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcBRIRERELStoreDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcBRIRERELStoreDescNull()
            ' DBNull is written directly through the column indexer, so the change raises the
            ' table's row change events like any other edit.
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcBRIRERELStoreDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemNoNull() As Boolean
            ' Returns True when ItemNo holds DBNull, for example when the row came from NewRow and
            ' ItemNo was never set.
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemNoNull()
            ' This is the only way to clear ItemNo, because the Integer setter cannot take DBNull.
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemDisplaySeqNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemDisplaySeqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemDisplaySeqNull()
            ' Clears the Decimal display sequence, which its typed setter cannot do.
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemDisplaySeqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcCompanyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyIDNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.AcCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemRemark1Null()
            ' Writing DBNull here later makes the ItemRemark1 getter throw until a string is
            ' stored again.
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.ItemRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsActiveNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRIRERELClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRIRERELClientIDNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRIRERELClientSecretNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRIRERELClientSecretNull()
            ' After this call, IsBRIRERELClientSecretNull returns True and the typed getter
            ' throws.
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientSecretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRIRERELRoleIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRIRERELRoleIDNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELRoleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowMerchantIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowMerchantIDNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowMerchantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowOutletIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowOutletIDNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowOutletNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowOutletNameNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowOutletNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowManagerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowManagerIDNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowManagerNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowManagerNameNull()
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.RHBDuitNowManagerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsValidBRIRERELClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsValidBRIRERELClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsValidBRIRERELClientIDNull()
            ' The string flag can be DBNull, a value distinct from any string such as an empty
            ' one; this method stores that state.
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.IsValidBRIRERELClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRIRERELClientIDValidateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRIRERELClientIDValidateDateNull()
            ' Clears the validate date, which the Date setter cannot do because it never accepts
            ' DBNull.
            Me(Me.tableAcvw_popAcSPPRHBDuitNowUser.BRIRERELClientIDValidateDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcSPPRHBDuitNowUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are captured once in the constructor and exposed read-only, so handlers
        ''' cannot swap them.
        ''' </summary>
        Private eventRow As Acvw_popAcSPPRHBDuitNowUserRow
        
        ''' <summary>
        ''' The action tells handlers why the event fired, for example Add, Change or Delete. The
        ''' same event type serves all four table events.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcSPPRHBDuitNowUserRow, ByVal action As Global.System.Data.DataRowAction)
            ' Created by the table's On...Changing/Changed/Deleting/Deleted overrides. The row
            ' passed in is the row cast to its typed class.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcSPPRHBDuitNowUserRow
            Get
                ' In RowDeleted handlers this row is already in the Deleted state, and reading its
                ' typed properties there fails.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action is passed through as received from the base DataRowChangeEventArgs.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

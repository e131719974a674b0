' Holds rows of two required string columns, AcCompanyID and StockArticleNo, in a single-table
' typed DataSet, so callers read and write them through typed properties instead of looking up
' columns by name. The outer set builds the table in InitClass and caches it in a field. InitVars
' re-reads that field, and the table's own column fields, from the Tables collection after the
' schema is rebuilt by deserialization, cloning, XML reading or a table removal. The nested table
' class wraps row creation, adding, removal and change events in typed forms. Each row reaches its
' values through the column fields its table caches, so those fields must be set before rows are
' read or written. Shared schema methods publish the set's schema into an XmlSchemaSet, adding it
' only when no byte-identical schema with the same target namespace is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims31220PopStockArticleNoDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims31220PopStockArticleNoDM
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the only table. InitClass sets it on construction, and InitVars
    ''' re-fetches it by name after any step that may replace the table object, so the typed
    ''' property follows whatever table is now in Tables.
    ''' </summary>
    Private tableAcvw_popStockArticleNo As Acvw_popStockArticleNoDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema. The SchemaSerializationMode override reads and writes only this
    ''' field, and Clone copies it to the new set explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the table and its columns between BeginInit and EndInit. It then hooks changes to the
    ''' table and relation collections so that removing a table re-runs InitVars and the cached
    ''' field never keeps a table that has left Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor with two paths. Binary data has its tables restored by the base
    ''' class, so only the cached field is rebound. XML data carries a schema string that is turned
    ''' back into the typed table before the row data is read.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument leaves building the schema to this constructor, which is why both
        ' branches below recreate the table themselves.
        MyBase.New(info, context, false)
        ' On the binary path InitVars(false) only rebinds the outer field. The table's own
        ' serialization constructor has already run its InitVars, so the column fields are set.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" key. It is read before the
        ' mode check because both branches need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the string is first loaded into a plain scratch DataSet. The one
        ' known table is then rewrapped as the typed class so its rows come back as
        ' Acvw_popStockArticleNoRow, and any other tables arrive through the Merge below.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema lacks this table, nothing is added, and after InitVars the
            ' Acvw_popStockArticleNo property returns Nothing.
            If (Not (ds.Tables("Acvw_popStockArticleNo")) Is Nothing) Then
                ' The copy constructor brings over only table-level settings and no columns. The
                ' columns are added to this typed table by the Merge with MissingSchemaAction.Add
                ' further down.
                MyBase.Tables.Add(New Acvw_popStockArticleNoDataTable(ds.Tables("Acvw_popStockArticleNo")))
            End If
            ' Set-level settings are copied from the scratch set before merging, so the merged
            ' schema lands in a set with the same name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so the table field and both column fields point at the objects that
            ' now exist in this set.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row values are loaded only after the schema exists in either branch, so they land in
        ' existing columns.
        Me.GetSerializationData(info, context)
        ' The schema handlers are attached only once loading is done, the same as on the binary
        ' path.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns Nothing after the table is removed from Tables
    ''' or when a loaded schema did not contain it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Acvw_popStockArticleNo() As Acvw_popStockArticleNoDataTable
        Get
            Return Me.tableAcvw_popStockArticleNo
        End Get
    End Property
    
    ''' <summary>
    ''' Stored only in the private field. It is visible to designer serialization, unlike Tables and
    ''' Relations.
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
    ''' Shadows the base property only to hide it from designer serialization. It returns the same
    ''' collection.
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
    ''' Shadows the base property only to hide it from designer serialization. It returns the same
    ''' collection.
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
    ''' Lets the base class rebuild the typed table the same way the public constructor does,
    ''' through InitClass inside BeginInit and EndInit, but without hooking the schema handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone returns an instance of this class with the schema copied. InitVars then
    ''' points the copy's cached table and column fields at the copy's own objects rather than
    ''' leaving stale references.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims31220PopStockArticleNoDM = CType(MyBase.Clone,ims31220PopStockArticleNoDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps the designer from writing out table contents. The table is recreated
    ''' by InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false keeps the designer from writing out relations, of which InitClass creates
    ''' none.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this set when it is loaded through XML serialization. It takes the same scratch-set
    ''' path as the deserialization constructor when the stream includes its schema, and otherwise
    ''' reads straight into the existing schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the table built by the constructor so the rewrapped table can be added
            ' under the same name. The removal fires SchemaChanged, which leaves the cached field
            ' Nothing until InitVars runs below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' ReadXml on the scratch set takes in both the inline schema and the rows from the
            ' reader.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Acvw_popStockArticleNo")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popStockArticleNoDataTable(ds.Tables("Acvw_popStockArticleNo")))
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
            ' Without an inline schema the rows are read into the table InitClass already built,
            ' and InitVars then rebinds the fields in case the read changed the schema.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this set's schema to an in-memory stream and parses it back as an XmlSchema object
    ''' for the XML serialization layer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds to the start. Without this the reader would begin at the end of what was just
        ' written and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that rebinds the table field and also the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Pass false to rebind only the outer field when the table's columns are already bound. A
    ''' table named Acvw_popStockArticleNo that is a plain DataTable makes the CType throw
    ''' InvalidCastException, so that name must hold the typed class or be absent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcvw_popStockArticleNo = CType(MyBase.Tables("Acvw_popStockArticleNo"),Acvw_popStockArticleNoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popStockArticleNo) Is Nothing) Then
                Me.tableAcvw_popStockArticleNo.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set's identity and creates the one table. It runs only from the constructor and
    ''' InitializeDerivedDataSet, both inside BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Matches the name in the XmlRootAttribute on the class, which is used as the root element
        ' name in XML output.
        Me.DataSetName = "ims31220PopStockArticleNoDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popStockArticleNo = New Acvw_popStockArticleNoDataTable
        MyBase.Tables.Add(Me.tableAcvw_popStockArticleNo)
    End Sub
    
    ''' <summary>
    ''' Found by the designer through the ShouldSerialize naming pattern. Returning false stops it
    ''' persisting the table property's contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popStockArticleNo() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to removals, which are the one change that can leave the cached field pointing
    ''' at a table no longer in the set. Adds are ignored because code that adds the typed table
    ''' calls InitVars itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named in the XmlSchemaProviderAttribute on the class. It returns a complex type made of one
    ''' sequence holding a single wildcard element in the set's namespace, and makes sure the set's
    ''' full schema is registered in xs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance supplies the schema, so the result reflects InitClass and not changes
        ' made to some other instance at run time.
        Dim ds As ims31220PopStockArticleNoDM = New ims31220PopStockArticleNoDM
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Avoids registering a duplicate. The own schema is written to s1, and each schema already
        ' in xs under the same target namespace is written to s2 and compared to it byte by byte.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncates s2 so it holds only the current candidate and not bytes left from
                    ' the one before.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rules a candidate out without a byte scan.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Stops at the first differing byte. For example, if the 10th bytes
                        ' differ, s1.Position stops at 10, short of s1.Length, so the check below
                        ' fails and the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Position equal to Length means every byte matched, so the schema is
                        ' already present and type is returned without adding it.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit, including the early Return inside the loop, so both streams
                ' are closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for the namespace or none matched byte for byte. The set's
        ' schema is then registered alongside the returned type.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The args carry the row already cast to the
    ''' typed class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_popStockArticleNoRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popStockArticleNoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_popStockArticleNoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popStockArticleNoRow)
        
        ''' <summary>
        ''' Set by InitClass on a newly built table, and by InitVars when the columns came from
        ''' elsewhere, such as a merge, a clone or deserialization. The row properties index through
        ''' it, so it must not be Nothing when a row is read or written.
        ''' </summary>
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Same lifecycle as columnAcCompanyID. Row access to StockArticleNo goes through it.
        ''' </summary>
        Private columnStockArticleNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass because it is the key the outer InitVars uses to
        ''' find this table in Tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popStockArticleNo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only. Case sensitivity, locale and namespace are copied just
        ''' when they differ from the source's own DataSet, otherwise they are left to follow the
        ''' set this table joins. The source must belong to a DataSet or the comparisons throw, and
        ''' no columns are created, so the column fields stay Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, through ToString, rather than as
            ' objects.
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
        ''' The base class restores the columns and rows from the serialized data, and InitVars then
        ''' binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockArticleNo
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, which includes rows marked Deleted but not yet accepted.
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
        ''' Indexes Rows directly and casts the result. The cast holds because NewRowFromBuilder
        ''' makes every row typed, and an index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popStockArticleNoRow
            Get
                Return CType(Me.Rows(index),Acvw_popStockArticleNoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popStockArticleNoRowChanging As Acvw_popStockArticleNoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popStockArticleNoRowChanged As Acvw_popStockArticleNoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popStockArticleNoRowDeleting As Acvw_popStockArticleNoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after a row is deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popStockArticleNoRowDeleted As Acvw_popStockArticleNoRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row made by this table's NewRow. Rows.Add rejects a row that already belongs
        ''' to a table or one that breaks a column rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popStockArticleNoRow(ByVal row As Acvw_popStockArticleNoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one step. Values are assigned by position through ItemArray, so
        ''' their order must match the column order in InitClass. For example, ("C01", "A-100")
        ''' gives AcCompanyID "C01" and StockArticleNo "A-100", and a value over 20 or 40 characters
        ''' is rejected by MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popStockArticleNoRow(ByVal AcCompanyID As String, ByVal StockArticleNo As String) As Acvw_popStockArticleNoRow
            Dim rowAcvw_popStockArticleNoRow As Acvw_popStockArticleNoRow = CType(Me.NewRow,Acvw_popStockArticleNoRow)
            Dim columnValuesArray() As Object = New Object() {AcCompanyID, StockArticleNo}
            rowAcvw_popStockArticleNoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popStockArticleNoRow)
            Return rowAcvw_popStockArticleNoRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the columns into a new instance made by CreateInstance. InitVars
        ''' then binds the copy's column fields, which would otherwise still point at nothing from
        ''' that instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popStockArticleNoDataTable = CType(MyBase.Clone,Acvw_popStockArticleNoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a new empty table, such as in Clone and Copy,
        ''' so those copies are the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popStockArticleNoDataTable
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name. A missing column leaves its field Nothing, and the
        ''' matching row property then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnStockArticleNo = MyBase.Columns("StockArticleNo")
        End Sub
        
        ''' <summary>
        ''' Builds both columns as strings mapped to XML elements. Both are required, with limits of
        ''' 20 characters for AcCompanyID and 40 for StockArticleNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnStockArticleNo = New Global.System.Data.DataColumn("StockArticleNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockArticleNo)
            ' These rules are checked when a value is set or a row is added. A missing value or a
            ' string over the limit raises an exception there rather than reaching the table.
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnStockArticleNo.AllowDBNull = false
            Me.columnStockArticleNo.MaxLength = 40
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema. It holds no values and is not in Rows
        ''' until AddAcvw_popStockArticleNoRow or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popStockArticleNoRow() As Acvw_popStockArticleNoRow
            Return CType(Me.NewRow,Acvw_popStockArticleNoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, which is why the casts in AddAcvw_popStockArticleNoRow and
        ''' NewAcvw_popStockArticleNoRow always succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popStockArticleNoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popStockArticleNoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first and the typed event second. Checking the hidden Event field
        ''' skips building the event args when nobody is listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popStockArticleNoRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popStockArticleNoRowChanged(Me, New Acvw_popStockArticleNoRowChangeEvent(CType(e.Row,Acvw_popStockArticleNoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, but it runs before the change, so a handler that throws
        ''' prevents it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popStockArticleNoRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popStockArticleNoRowChanging(Me, New Acvw_popStockArticleNoRowChangeEvent(CType(e.Row,Acvw_popStockArticleNoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, raised after the row has been deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popStockArticleNoRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popStockArticleNoRowDeleted(Me, New Acvw_popStockArticleNoRowChangeEvent(CType(e.Row,Acvw_popStockArticleNoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, raised before the row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popStockArticleNoRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popStockArticleNoRowDeleting(Me, New Acvw_popStockArticleNoRowChangeEvent(CType(e.Row,Acvw_popStockArticleNoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted, so no
        ''' pending delete is left for later processing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popStockArticleNoRow(ByVal row As Acvw_popStockArticleNoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named in the XmlSchemaProviderAttribute on the table class. The type allows any number
        ''' of lax schema elements followed by exactly one lax diffgram element, and fixed
        ''' attributes record the set's namespace and the table class name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims31220PopStockArticleNoDM = New ims31220PopStockArticleNoDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the leading schema elements
            ' optional and unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_popStockArticleNoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full set schema comes from a fresh set instance, as in GetTypedDataSetSchema.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema. Each candidate under the target
            ' namespace is serialized and compared by length and then byte by byte, and a full
            ' match returns type without adding anything.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
                            
                            ' Exits at the first mismatching byte, leaving s1.Position below
                            ' s1.Length, so the check below treats that candidate as different.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            ' Reached only when no byte-identical schema was found under the namespace, so the
            ' set's schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Acvw_popStockArticleNoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, captured once at construction. Both properties index through its
        ''' cached column fields, so that table's InitVars or InitClass must have run.
        ''' </summary>
        Private tableAcvw_popStockArticleNo As Acvw_popStockArticleNoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popStockArticleNo = CType(Me.Table,Acvw_popStockArticleNoDataTable)
        End Sub
        
        ''' <summary>
        ''' Get casts the stored value to String. A new row that has not had this column set holds
        ''' DBNull, and the cast throws InvalidCastException. Set is checked against AllowDBNull and
        ''' the 20-character limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcvw_popStockArticleNo.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popStockArticleNo.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Behaves like AcCompanyID. Reading it before a value is set throws, and Set enforces the
        ''' 40-character limit and rejects missing values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockArticleNo() As String
            Get
                Return CType(Me(Me.tableAcvw_popStockArticleNo.StockArticleNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popStockArticleNo.StockArticleNoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popStockArticleNoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As Acvw_popStockArticleNoRow
        
        ''' <summary>
        ''' What happened to the row, such as Add, Change or Delete, copied from the base event
        ''' args.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the four On overrides of the table, each passing the cast row and the base
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popStockArticleNoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popStockArticleNoRow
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

' Holds one in-memory table of stock extra group 06 records as a typed DataSet, with a nested
' typed table, a typed row and an event-argument class. Records have seven columns and a unique
' string ID. A new instance builds its schema in InitClass. Deserialization rebuilds the schema
' from binary data or from an embedded XML schema string, then InitVars binds the cached table and
' column fields to the live objects by name. Typed row properties read through those cached column
' fields, so the fields must be bound before any row access. The dataset listens to its own Tables
' and Relations collections and runs InitVars again when an item is removed. The two shared
' schema-provider methods add the dataset schema to a schema set only when no byte-identical copy
' is already registered under the same target namespace.
Option Strict Off
Option Explicit On

Imports System

''' <summary>
''' XmlSchemaProvider sends XML serialization to the shared GetTypedDataSetSchema method below for
''' this type's schema, instead of reflecting over its members.
''' </summary>
<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("ims23900AcStockExtraGroup06DM"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims23900AcStockExtraGroup06DM
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it and InitVars reads it again by
    ''' name. It becomes Nothing when no table named AcStockExtraGroup06 is left in Tables.
    ''' </summary>
    Private tableAcStockExtraGroup06 As AcStockExtraGroup06DataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so serialized output carries the full schema unless a caller
    ''' changes the mode. Clone copies this value explicitly.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the table, its columns and its primary-key
        ' constraint are set up as one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' Handlers are attached only after the table exists. SchemaChanged acts only on removals,
        ' and then rebinds the cached table field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base constructor not to build the schema itself, because the
        ' branches below do that.
        MyBase.New(info, context, false)
        ' In the binary path the base has already restored the tables. InitVars(False) only
        ' rebinds the table field; the table's own serialization constructor has already bound its
        ' columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML path the schema arrives as a string stored under the key XmlSchema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is read into a scratch DataSet and the table is rebuilt
        ' from it. The result therefore stays the typed table class rather than a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcStockExtraGroup06")) Is Nothing) Then
                ' This constructor copies only table-level settings and adds no columns. The
                ' columns arrive through the Merge call below.
                MyBase.Tables.Add(New AcStockExtraGroup06DataTable(ds.Tables("AcStockExtraGroup06")))
            End If
            ' Dataset-level settings come from the schema read in, not from InitClass defaults,
            ' because InitClass does not run on this path.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the scratch set's columns and constraints into the
            ' typed table, which starts out with none. False means existing changes are not
            ' preserved.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Only now do the column fields have columns to bind to. Before this call they are
            ' Nothing.
            Me.InitVars
        Else
            ' Any other mode reads the schema string straight into this instance, without the
            ' typed-table rebuild.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from the serialization info only after the schema is in place,
        ' because the rows need columns to land in.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcStockExtraGroup06() As AcStockExtraGroup06DataTable
        Get
            ' Returns Nothing after the table has been removed from Tables, because SchemaChanged
            ' then runs InitVars again.
            Return Me.tableAcStockExtraGroup06
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            ' Shadows the base member only to hide it from designer serialization. It returns the
            ' same collection as the base.
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            ' Same as Tables: it hides Relations from the designer and returns the base
            ' collection.
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this when it needs the typed schema built. It reuses the
        ' constructor's BeginInit, InitClass and EndInit sequence.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base clone carries the schema over. InitVars then binds the clone's cached table and
        ' column fields by name to the clone's own objects, so they do not point at this
        ' instance's table.
        Dim cln As ims23900AcStockExtraGroup06DM = CType(MyBase.Clone,ims23900AcStockExtraGroup06DM)
        cln.InitVars
        ' The mode is kept in this class's own field, so it has to be copied across explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designers from writing out Tables, because InitClass rebuilds the
        ' table anyway.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, for Relations.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Follows the same steps as the deserialization constructor, but the source is an
        ' XmlReader and the data and schema arrive together.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the tables and relations, so the merged schema does not clash with the
            ' table InitClass already added.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcStockExtraGroup06")) Is Nothing) Then
                ' As in the constructor, only table settings are copied here. The columns and rows
                ' come from the Merge call below.
                MyBase.Tables.Add(New AcStockExtraGroup06DataTable(ds.Tables("AcStockExtraGroup06")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Other modes read straight into the existing schema. InitVars then rebinds the fields
            ' in case the read changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Round-trips the schema through memory: WriteXmlSchema writes it out, and XmlSchema.Read
        ' parses it back into an object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to 0 is required. Without it the reader would start at the end of the stream
        ' and find no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' This overload also rebinds the table's own column fields.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. The result is Nothing when no such table exists, and the
        ' CType throws InvalidCastException if a plain DataTable with that name is present.
        Me.tableAcStockExtraGroup06 = CType(MyBase.Tables("AcStockExtraGroup06"),AcStockExtraGroup06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcStockExtraGroup06) Is Nothing) Then
                Me.tableAcStockExtraGroup06.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' With EnforceConstraints True, the primary key and the non-null column rules are checked
        ' on every row add or edit.
        Me.DataSetName = "ims23900AcStockExtraGroup06DM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' Same default as the field initializer. It is set again here because the base calls
        ' InitClass through InitializeDerivedDataSet as well.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcStockExtraGroup06 = New AcStockExtraGroup06DataTable
        MyBase.Tables.Add(Me.tableAcStockExtraGroup06)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcStockExtraGroup06() As Boolean
        ' Returning False keeps the designer from writing out the AcStockExtraGroup06 property.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter. After one, InitVars reads the table again by name and gets Nothing
        ' if AcStockExtraGroup06 was the table removed.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' The returned type is a sequence holding one wildcard in the dataset's namespace. The
        ' full dataset schema goes into xs unless an identical copy is already there.
        Dim ds As ims23900AcStockExtraGroup06DM = New ims23900AcStockExtraGroup06DM
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Duplicate check: every schema already registered under the same target namespace is
        ' written out and compared byte for byte with this one.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) clears s2 so it can be reused for each candidate schema.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different length cannot match, so the byte loop runs only when
                    ' the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream while they agree. Example: two 500-byte
                        ' schemas that differ at index 120 stop with s1.Position at 121, which is
                        ' not 500, so they do not count as a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched.
                        If (s1.Position = s1.Length) Then
                            ' An identical schema is already registered, so xs is left unchanged
                            ' and only the wrapper type is returned.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent from xs or no registered schema matched byte for
        ' byte.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four typed row events. The table raises them with itself as sender.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcStockExtraGroup06RowChangeEventHandler(ByVal sender As Object, ByVal e As AcStockExtraGroup06RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcStockExtraGroup06DataTable
        Inherits System.Data.TypedTableBase(Of AcStockExtraGroup06Row)
        
        ''' <summary>
        ''' Column fields are cached for typed access. InitClass creates them, and InitVars binds
        ''' them again by name after cloning or deserialization.
        ''' </summary>
        Private columnAcStockExtraGroup06ID As System.Data.DataColumn
        
        Private columnAcStockExtraGroup06Desc As System.Data.DataColumn
        
        Private columnCreateBy As System.Data.DataColumn
        
        Private columnCreateDate As System.Data.DataColumn
        
        Private columnEditBy As System.Data.DataColumn
        
        Private columnEditDate As System.Data.DataColumn
        
        Private columnStamp As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass. The dataset's InitVars finds the table by this
            ' exact name.
            Me.TableName = "AcStockExtraGroup06"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Used when rebuilding from a schema-only table. It copies settings but no columns,
            ' which the caller adds by merging.
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the source dataset's value. A table
            ' that inherited the setting from its dataset therefore keeps inheriting from the new
            ' one.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows, and InitVars then binds the cached
            ' column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockExtraGroup06IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnAcStockExtraGroup06ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockExtraGroup06DescColumn() As System.Data.DataColumn
            Get
                Return Me.columnAcStockExtraGroup06Desc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockExtraGroup06Row
            Get
                ' Throws when index is out of range. The cast holds because this table creates its
                ' rows through NewRowFromBuilder.
                Return CType(Me.Rows(index),AcStockExtraGroup06Row)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockExtraGroup06RowChanging As AcStockExtraGroup06RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockExtraGroup06RowChanged As AcStockExtraGroup06RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockExtraGroup06RowDeleting As AcStockExtraGroup06RowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockExtraGroup06RowDeleted As AcStockExtraGroup06RowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockExtraGroup06Row(ByVal row As AcStockExtraGroup06Row)
            ' The row must have come from this table's NewAcStockExtraGroup06Row and must not have
            ' been added yet.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockExtraGroup06Row(ByVal AcStockExtraGroup06ID As String, ByVal AcStockExtraGroup06Desc As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcStockExtraGroup06Row
            ' ItemArray assigns values by position, so this order must match the column order in
            ' InitClass: ID, Desc, CreateBy, CreateDate, EditBy, EditDate, Stamp.
            Dim rowAcStockExtraGroup06Row As AcStockExtraGroup06Row = CType(Me.NewRow,AcStockExtraGroup06Row)
            Dim columnValuesArray() As Object = New Object() {AcStockExtraGroup06ID, AcStockExtraGroup06Desc, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcStockExtraGroup06Row.ItemArray = columnValuesArray
            ' With constraints enforced, an ID that is already present raises ConstraintException
            ' and the row is not added.
            Me.Rows.Add(rowAcStockExtraGroup06Row)
            Return rowAcStockExtraGroup06Row
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockExtraGroup06ID(ByVal AcStockExtraGroup06ID As String) As AcStockExtraGroup06Row
            ' Rows.Find searches the primary key, which is the ID column flagged in InitClass. It
            ' returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {AcStockExtraGroup06ID}),AcStockExtraGroup06Row)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base clone creates the new table through CreateInstance. InitVars then binds its
            ' column fields to its own columns.
            Dim cln As AcStockExtraGroup06DataTable = CType(MyBase.Clone,AcStockExtraGroup06DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Gives the base clone and copy operations an empty instance of the typed class rather
            ' than a plain DataTable.
            Return New AcStockExtraGroup06DataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. A missing column leaves its field Nothing, and the
            ' typed row property that uses that field then fails.
            Me.columnAcStockExtraGroup06ID = MyBase.Columns("AcStockExtraGroup06ID")
            Me.columnAcStockExtraGroup06Desc = MyBase.Columns("AcStockExtraGroup06Desc")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray order that
            ' AddAcStockExtraGroup06Row depends on.
            Me.columnAcStockExtraGroup06ID = New System.Data.DataColumn("AcStockExtraGroup06ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup06ID)
            Me.columnAcStockExtraGroup06Desc = New System.Data.DataColumn("AcStockExtraGroup06Desc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockExtraGroup06Desc)
            Me.columnCreateBy = New System.Data.DataColumn("CreateBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New System.Data.DataColumn("CreateDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New System.Data.DataColumn("EditBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New System.Data.DataColumn("EditDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New System.Data.DataColumn("Stamp", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            ' The True argument makes this the primary key, which Rows.Find needs. Its name shows
            ' up in constraint exceptions.
            Me.Constraints.Add(New System.Data.UniqueConstraint("PK_AcStockExtraGroup06", New System.Data.DataColumn() {Me.columnAcStockExtraGroup06ID}, true))
            ' ID, Desc and Stamp cannot hold DBNull, so their row getters have no null handling.
            ' The other four columns allow null and have Is…Null and Set…Null helpers.
            Me.columnAcStockExtraGroup06ID.AllowDBNull = false
            Me.columnAcStockExtraGroup06ID.Unique = true
            Me.columnAcStockExtraGroup06ID.Caption = "Stock Extra Group 06 ID"
            ' Length limits are 40 characters for the ID, 100 for Desc and 20 for CreateBy and
            ' EditBy. A longer string is rejected when it is assigned.
            Me.columnAcStockExtraGroup06ID.MaxLength = 40
            Me.columnAcStockExtraGroup06Desc.AllowDBNull = false
            ' Captions are display labels only and do not affect storage or lookups.
            Me.columnAcStockExtraGroup06Desc.Caption = "Description"
            Me.columnAcStockExtraGroup06Desc.MaxLength = 100
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockExtraGroup06Row() As AcStockExtraGroup06Row
            ' Returns a detached row holding column defaults. It joins the table only when passed
            ' to an Add method, where constraints are checked.
            Return CType(Me.NewRow,AcStockExtraGroup06Row)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base NewRow calls this hook, so every row created by this table is the typed row
            ' class.
            Return New AcStockExtraGroup06Row(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(AcStockExtraGroup06Row)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handlers run first. The typed event is raised only when its hidden backing
            ' field shows that it has subscribers, and it wraps the row and the action.
            MyBase.OnRowChanged(e)
            If (Not (Me.AcStockExtraGroup06RowChangedEvent) Is Nothing) Then
                RaiseEvent AcStockExtraGroup06RowChanged(Me, New AcStockExtraGroup06RowChangeEvent(CType(e.Row,AcStockExtraGroup06Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the change takes effect. An exception thrown by a handler propagates
            ' out of the edit that triggered it.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockExtraGroup06RowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockExtraGroup06RowChanging(Me, New AcStockExtraGroup06RowChangeEvent(CType(e.Row,AcStockExtraGroup06Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after deletion, so the row's current values may no longer be readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockExtraGroup06RowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockExtraGroup06RowDeleted(Me, New AcStockExtraGroup06RowChangeEvent(CType(e.Row,AcStockExtraGroup06Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockExtraGroup06RowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockExtraGroup06RowDeleting(Me, New AcStockExtraGroup06RowChangeEvent(CType(e.Row,AcStockExtraGroup06Row), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockExtraGroup06Row(ByVal row As AcStockExtraGroup06Row)
            ' Rows.Remove detaches the row outright, whereas Delete only marks it for deletion at
            ' the next update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table as a block of schema elements followed by one required data
            ' element. Two fixed attributes name the dataset namespace and the table class.
            ' Registration in xs uses the same byte-compare duplicate check as
            ' GetTypedDataSetSchema.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims23900AcStockExtraGroup06DM = New ims23900AcStockExtraGroup06DM
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard is optional and unbounded, since a schema may be absent or appear
            ' several times. The second must occur at least once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only when a matching schema is known.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed to this dataset's namespace, so a consumer can tell which dataset the table
            ' belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockExtraGroup06DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' This block is the same as the duplicate check in GetTypedDataSetSchema. If an
            ' identical schema is found, xs stays unchanged.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
            ' Runs when no registered schema under the target namespace matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcStockExtraGroup06Row
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cast once when the row is built. Every property below reads
        ''' columns through its cached fields.
        ''' </summary>
        Private tableAcStockExtraGroup06 As AcStockExtraGroup06DataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table through the builder,
            ' so Me.Table is set and the cast is valid.
            Me.tableAcStockExtraGroup06 = CType(Me.Table,AcStockExtraGroup06DataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup06ID() As String
            Get
                ' No null handling here. On a new row that has not yet been given an ID, the
                ' DBNull value makes this cast throw InvalidCastException.
                Return CType(Me(Me.tableAcStockExtraGroup06.AcStockExtraGroup06IDColumn),String)
            End Get
            Set
                ' Longer than 40 characters is rejected. A duplicate ID is rejected once the row
                ' is in the table.
                Me(Me.tableAcStockExtraGroup06.AcStockExtraGroup06IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup06Desc() As String
            Get
                ' Desc does not allow null, so a DBNull here surfaces as a plain
                ' InvalidCastException.
                Return CType(Me(Me.tableAcStockExtraGroup06.AcStockExtraGroup06DescColumn),String)
            End Get
            Set
                Me(Me.tableAcStockExtraGroup06.AcStockExtraGroup06DescColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' DBNull cannot be cast to String. The catch rethrows it as
                    ' StrongTypingException naming the column, so call IsCreateByNull before
                    ' reading.
                    Return CType(Me(Me.tableAcStockExtraGroup06.CreateByColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockExtraGroup06' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockExtraGroup06.CreateByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' DBNull cannot be cast to Date. The catch turns that into
                    ' StrongTypingException, so check IsCreateDateNull first.
                    Return CType(Me(Me.tableAcStockExtraGroup06.CreateDateColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockExtraGroup06' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockExtraGroup06.CreateDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' Same pattern as CreateBy: check IsEditByNull before reading to avoid
                    ' StrongTypingException.
                    Return CType(Me(Me.tableAcStockExtraGroup06.EditByColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockExtraGroup06' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockExtraGroup06.EditByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' Same pattern as CreateDate: check IsEditDateNull before reading.
                    Return CType(Me(Me.tableAcStockExtraGroup06.EditDateColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockExtraGroup06' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockExtraGroup06.EditDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp does not allow null. On a new row with no Stamp set, the cast throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcStockExtraGroup06.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockExtraGroup06.StampColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' True when the stored value is DBNull. This is the safe check to make before reading
            ' CreateBy.
            Return Me.IsNull(Me.tableAcStockExtraGroup06.CreateByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcStockExtraGroup06.CreateByColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockExtraGroup06.CreateDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Date is a value type, so the typed setter cannot clear it. This method stores DBNull
            ' directly instead.
            Me(Me.tableAcStockExtraGroup06.CreateDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockExtraGroup06.EditByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcStockExtraGroup06.EditByColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockExtraGroup06.EditDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' As with CreateDate, DBNull is the only way this class can clear EditDate.
            Me(Me.tableAcStockExtraGroup06.EditDateColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcStockExtraGroup06RowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row and action captured when the table raises a typed row event. The action tells
        ''' handlers whether the row was added, changed, deleted and so on.
        ''' </summary>
        Private eventRow As AcStockExtraGroup06Row
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcStockExtraGroup06Row, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcStockExtraGroup06Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22740AcWMSBCSTaskMDM"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class ims22740AcWMSBCSTaskMDM
    Inherits Global.System.Data.DataSet

    Private tableAcWMSBCSTaskM As AcWMSBCSTaskMDataTable

    Private tableAcWMSBCSTaskD As AcWMSBCSTaskDDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcWMSBCSTaskM")) Is Nothing) Then
                MyBase.Tables.Add(New AcWMSBCSTaskMDataTable(ds.Tables("AcWMSBCSTaskM")))
            End If
            If (Not (ds.Tables("AcWMSBCSTaskD")) Is Nothing) Then
                MyBase.Tables.Add(New AcWMSBCSTaskDDataTable(ds.Tables("AcWMSBCSTaskD")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AcWMSBCSTaskM() As AcWMSBCSTaskMDataTable
        Get
            Return Me.tableAcWMSBCSTaskM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AcWMSBCSTaskD() As AcWMSBCSTaskDDataTable
        Get
            Return Me.tableAcWMSBCSTaskD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims22740AcWMSBCSTaskMDM = CType(MyBase.Clone, ims22740AcWMSBCSTaskMDM)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcWMSBCSTaskM")) Is Nothing) Then
                MyBase.Tables.Add(New AcWMSBCSTaskMDataTable(ds.Tables("AcWMSBCSTaskM")))
            End If
            If (Not (ds.Tables("AcWMSBCSTaskD")) Is Nothing) Then
                MyBase.Tables.Add(New AcWMSBCSTaskDDataTable(ds.Tables("AcWMSBCSTaskD")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAcWMSBCSTaskM = CType(MyBase.Tables("AcWMSBCSTaskM"), AcWMSBCSTaskMDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcWMSBCSTaskM) Is Nothing) Then
                Me.tableAcWMSBCSTaskM.InitVars()
            End If
        End If
        Me.tableAcWMSBCSTaskD = CType(MyBase.Tables("AcWMSBCSTaskD"), AcWMSBCSTaskDDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcWMSBCSTaskD) Is Nothing) Then
                Me.tableAcWMSBCSTaskD.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "ims22740AcWMSBCSTaskMDM"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ims22740AcWMSBCSTaskMDM.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcWMSBCSTaskM = New AcWMSBCSTaskMDataTable()
        MyBase.Tables.Add(Me.tableAcWMSBCSTaskM)
        Me.tableAcWMSBCSTaskD = New AcWMSBCSTaskDDataTable()
        MyBase.Tables.Add(Me.tableAcWMSBCSTaskD)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcWMSBCSTaskM() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerializeAcWMSBCSTaskD() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims22740AcWMSBCSTaskMDM = New ims22740AcWMSBCSTaskMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcWMSBCSTaskMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcWMSBCSTaskMRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcWMSBCSTaskDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcWMSBCSTaskDRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class AcWMSBCSTaskMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWMSBCSTaskMRow)

        Private columnAcWMSBCSTaskMID As Global.System.Data.DataColumn

        Private columnAcWMSBCSTaskMDesc As Global.System.Data.DataColumn

        Private columnTaskMethod As Global.System.Data.DataColumn

        Private columnTaskRemark As Global.System.Data.DataColumn

        Private columnTaskSeq As Global.System.Data.DataColumn

        Private columnFileFormatType As Global.System.Data.DataColumn

        Private columnCSVDelimiter As Global.System.Data.DataColumn

        Private columnFileFormatEncoding As Global.System.Data.DataColumn

        Private columnFileFormatFileName As Global.System.Data.DataColumn

        Private columnDocumentRemark As Global.System.Data.DataColumn

        Private columnExtraRemark1 As Global.System.Data.DataColumn

        Private columnExtraRemark2 As Global.System.Data.DataColumn

        Private columnExtraRemark3 As Global.System.Data.DataColumn

        Private columnExtraRemark4 As Global.System.Data.DataColumn

        Private columnDocumentNote As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcWMSBCSTaskM"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcWMSBCSTaskMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWMSBCSTaskMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcWMSBCSTaskMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWMSBCSTaskMDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property TaskMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskMethod
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property TaskRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskRemark
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property TaskSeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskSeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FileFormatTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileFormatType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CSVDelimiterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSVDelimiter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FileFormatEncodingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileFormatEncoding
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FileFormatFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileFormatFileName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcWMSBCSTaskMRow
            Get
                Return CType(Me.Rows(index), AcWMSBCSTaskMRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskMRowChanging As AcWMSBCSTaskMRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskMRowChanged As AcWMSBCSTaskMRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskMRowDeleting As AcWMSBCSTaskMRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskMRowDeleted As AcWMSBCSTaskMRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcWMSBCSTaskMRow(ByVal row As AcWMSBCSTaskMRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcWMSBCSTaskMRow( _
                    ByVal AcWMSBCSTaskMID As String, _
                    ByVal AcWMSBCSTaskMDesc As String, _
                    ByVal TaskMethod As String, _
                    ByVal TaskRemark As String, _
                    ByVal TaskSeq As Decimal, _
                    ByVal FileFormatType As String, _
                    ByVal CSVDelimiter As String, _
                    ByVal FileFormatEncoding As String, _
                    ByVal FileFormatFileName As String, _
                    ByVal DocumentRemark As String, _
                    ByVal ExtraRemark1 As String, _
                    ByVal ExtraRemark2 As String, _
                    ByVal ExtraRemark3 As String, _
                    ByVal ExtraRemark4 As String, _
                    ByVal DocumentNote As String, _
                    ByVal CreateBy As String, _
                    ByVal CreateDate As Date, _
                    ByVal EditBy As String, _
                    ByVal EditDate As Date, _
                    ByVal Stamp As Integer) As AcWMSBCSTaskMRow
            Dim rowAcWMSBCSTaskMRow As AcWMSBCSTaskMRow = CType(Me.NewRow, AcWMSBCSTaskMRow)
            Dim columnValuesArray() As Object = New Object() {AcWMSBCSTaskMID, AcWMSBCSTaskMDesc, TaskMethod, TaskRemark, TaskSeq, FileFormatType, CSVDelimiter, FileFormatEncoding, FileFormatFileName, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcWMSBCSTaskMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcWMSBCSTaskMRow)
            Return rowAcWMSBCSTaskMRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcWMSBCSTaskMID(ByVal AcWMSBCSTaskMID As String) As AcWMSBCSTaskMRow
            Return CType(Me.Rows.Find(New Object() {AcWMSBCSTaskMID}), AcWMSBCSTaskMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWMSBCSTaskMDataTable = CType(MyBase.Clone, AcWMSBCSTaskMDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWMSBCSTaskMDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcWMSBCSTaskMID = MyBase.Columns("AcWMSBCSTaskMID")
            Me.columnAcWMSBCSTaskMDesc = MyBase.Columns("AcWMSBCSTaskMDesc")
            Me.columnTaskMethod = MyBase.Columns("TaskMethod")
            Me.columnTaskRemark = MyBase.Columns("TaskRemark")
            Me.columnTaskSeq = MyBase.Columns("TaskSeq")
            Me.columnFileFormatType = MyBase.Columns("FileFormatType")
            Me.columnCSVDelimiter = MyBase.Columns("CSVDelimiter")
            Me.columnFileFormatEncoding = MyBase.Columns("FileFormatEncoding")
            Me.columnFileFormatFileName = MyBase.Columns("FileFormatFileName")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnAcWMSBCSTaskMID = New Global.System.Data.DataColumn("AcWMSBCSTaskMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWMSBCSTaskMID)
            Me.columnAcWMSBCSTaskMDesc = New Global.System.Data.DataColumn("AcWMSBCSTaskMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWMSBCSTaskMDesc)
            Me.columnTaskMethod = New Global.System.Data.DataColumn("TaskMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskMethod)
            Me.columnTaskRemark = New Global.System.Data.DataColumn("TaskRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskRemark)
            Me.columnTaskSeq = New Global.System.Data.DataColumn("TaskSeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskSeq)
            Me.columnFileFormatType = New Global.System.Data.DataColumn("FileFormatType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileFormatType)
            Me.columnCSVDelimiter = New Global.System.Data.DataColumn("CSVDelimiter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSVDelimiter)
            Me.columnFileFormatEncoding = New Global.System.Data.DataColumn("FileFormatEncoding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileFormatEncoding)
            Me.columnFileFormatFileName = New Global.System.Data.DataColumn("FileFormatFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileFormatFileName)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcWMSBCSTaskM", New Global.System.Data.DataColumn() {Me.columnAcWMSBCSTaskMID}, True))
            Me.columnAcWMSBCSTaskMID.AllowDBNull = False
            Me.columnAcWMSBCSTaskMID.Unique = True
            Me.columnAcWMSBCSTaskMID.Caption = "Task ID"
            Me.columnAcWMSBCSTaskMID.MaxLength = 60
            Me.columnAcWMSBCSTaskMDesc.AllowDBNull = False
            Me.columnAcWMSBCSTaskMDesc.Caption = "Description"
            Me.columnAcWMSBCSTaskMDesc.MaxLength = 100
            Me.columnTaskMethod.AllowDBNull = False
            Me.columnTaskMethod.MaxLength = 10
            Me.columnTaskSeq.AllowDBNull = False
            Me.columnFileFormatType.AllowDBNull = False
            Me.columnFileFormatType.MaxLength = 5
            Me.columnCSVDelimiter.AllowDBNull = False
            Me.columnCSVDelimiter.MaxLength = 1
            Me.columnFileFormatEncoding.MaxLength = 10
            Me.columnFileFormatFileName.AllowDBNull = False
            Me.columnFileFormatFileName.MaxLength = 100
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Document Note"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcWMSBCSTaskMRow() As AcWMSBCSTaskMRow
            Return CType(Me.NewRow, AcWMSBCSTaskMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWMSBCSTaskMRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWMSBCSTaskMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcWMSBCSTaskMRowChanged(Me, New AcWMSBCSTaskMRowChangeEvent(CType(e.Row, AcWMSBCSTaskMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcWMSBCSTaskMRowChanging(Me, New AcWMSBCSTaskMRowChangeEvent(CType(e.Row, AcWMSBCSTaskMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcWMSBCSTaskMRowDeleted(Me, New AcWMSBCSTaskMRowChangeEvent(CType(e.Row, AcWMSBCSTaskMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcWMSBCSTaskMRowDeleting(Me, New AcWMSBCSTaskMRowChangeEvent(CType(e.Row, AcWMSBCSTaskMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcWMSBCSTaskMRow(ByVal row As AcWMSBCSTaskMRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22740AcWMSBCSTaskMDM = New ims22740AcWMSBCSTaskMDM()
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
            attribute2.FixedValue = "AcWMSBCSTaskMDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class AcWMSBCSTaskDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWMSBCSTaskDRow)

        Private columnAcWMSBCSTaskDID As Global.System.Data.DataColumn

        Private columnAcWMSBCSTaskMID As Global.System.Data.DataColumn

        Private columnItemNo As Global.System.Data.DataColumn

        Private columnItemDisplaySeq As Global.System.Data.DataColumn

        Private columnItemFieldSequence As Global.System.Data.DataColumn

        Private columnItemFieldName As Global.System.Data.DataColumn

        Private columnItemFieldDescription As Global.System.Data.DataColumn

        Private columnItemFieldDataType As Global.System.Data.DataColumn

        Private columnItemFieldWidth As Global.System.Data.DataColumn

        Private columnItemFieldRequired As Global.System.Data.DataColumn

        Private columnItemFieldDefaultValue As Global.System.Data.DataColumn

        Private columnItemFieldFormatString As Global.System.Data.DataColumn

        Private columnItemMappingFieldName As Global.System.Data.DataColumn

        Private columnItemMappingFieldDescription As Global.System.Data.DataColumn

        Private columnItemRemark1 As Global.System.Data.DataColumn

        Private columnItemRemark2 As Global.System.Data.DataColumn

        Private columnItemRemark3 As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcWMSBCSTaskD"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcWMSBCSTaskDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWMSBCSTaskDID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcWMSBCSTaskMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWMSBCSTaskMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldSequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldSequence
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldDataTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldDataType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldWidth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldRequired
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldDefaultValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldDefaultValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemFieldFormatStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemFieldFormatString
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemMappingFieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemMappingFieldName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemMappingFieldDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemMappingFieldDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcWMSBCSTaskDRow
            Get
                Return CType(Me.Rows(index), AcWMSBCSTaskDRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskDRowChanging As AcWMSBCSTaskDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskDRowChanged As AcWMSBCSTaskDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskDRowDeleting As AcWMSBCSTaskDRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event AcWMSBCSTaskDRowDeleted As AcWMSBCSTaskDRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcWMSBCSTaskDRow(ByVal row As AcWMSBCSTaskDRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddAcWMSBCSTaskDRow( _
                    ByVal AcWMSBCSTaskDID As String, _
                    ByVal AcWMSBCSTaskMID As String, _
                    ByVal ItemNo As Integer, _
                    ByVal ItemDisplaySeq As Decimal, _
                    ByVal ItemFieldSequence As Decimal, _
                    ByVal ItemFieldName As String, _
                    ByVal ItemFieldDescription As String, _
                    ByVal ItemFieldDataType As String, _
                    ByVal ItemFieldWidth As Integer, _
                    ByVal ItemFieldRequired As String, _
                    ByVal ItemFieldDefaultValue As String, _
                    ByVal ItemFieldFormatString As String, _
                    ByVal ItemMappingFieldName As String, _
                    ByVal ItemMappingFieldDescription As String, _
                    ByVal ItemRemark1 As String, _
                    ByVal ItemRemark2 As String, _
                    ByVal ItemRemark3 As String, _
                    ByVal CreateBy As String, _
                    ByVal CreateDate As Date, _
                    ByVal EditBy As String, _
                    ByVal EditDate As Date, _
                    ByVal Stamp As Integer) As AcWMSBCSTaskDRow
            Dim rowAcWMSBCSTaskDRow As AcWMSBCSTaskDRow = CType(Me.NewRow, AcWMSBCSTaskDRow)
            Dim columnValuesArray() As Object = New Object() {AcWMSBCSTaskDID, AcWMSBCSTaskMID, ItemNo, ItemDisplaySeq, ItemFieldSequence, ItemFieldName, ItemFieldDescription, ItemFieldDataType, ItemFieldWidth, ItemFieldRequired, ItemFieldDefaultValue, ItemFieldFormatString, ItemMappingFieldName, ItemMappingFieldDescription, ItemRemark1, ItemRemark2, ItemRemark3, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcWMSBCSTaskDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcWMSBCSTaskDRow)
            Return rowAcWMSBCSTaskDRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByAcWMSBCSTaskDID(ByVal AcWMSBCSTaskDID As String) As AcWMSBCSTaskDRow
            Return CType(Me.Rows.Find(New Object() {AcWMSBCSTaskDID}), AcWMSBCSTaskDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWMSBCSTaskDDataTable = CType(MyBase.Clone, AcWMSBCSTaskDDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWMSBCSTaskDDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcWMSBCSTaskDID = MyBase.Columns("AcWMSBCSTaskDID")
            Me.columnAcWMSBCSTaskMID = MyBase.Columns("AcWMSBCSTaskMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnItemFieldSequence = MyBase.Columns("ItemFieldSequence")
            Me.columnItemFieldName = MyBase.Columns("ItemFieldName")
            Me.columnItemFieldDescription = MyBase.Columns("ItemFieldDescription")
            Me.columnItemFieldDataType = MyBase.Columns("ItemFieldDataType")
            Me.columnItemFieldWidth = MyBase.Columns("ItemFieldWidth")
            Me.columnItemFieldRequired = MyBase.Columns("ItemFieldRequired")
            Me.columnItemFieldDefaultValue = MyBase.Columns("ItemFieldDefaultValue")
            Me.columnItemFieldFormatString = MyBase.Columns("ItemFieldFormatString")
            Me.columnItemMappingFieldName = MyBase.Columns("ItemMappingFieldName")
            Me.columnItemMappingFieldDescription = MyBase.Columns("ItemMappingFieldDescription")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnItemRemark3 = MyBase.Columns("ItemRemark3")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnAcWMSBCSTaskDID = New Global.System.Data.DataColumn("AcWMSBCSTaskDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWMSBCSTaskDID)
            Me.columnAcWMSBCSTaskMID = New Global.System.Data.DataColumn("AcWMSBCSTaskMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWMSBCSTaskMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnItemFieldSequence = New Global.System.Data.DataColumn("ItemFieldSequence", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldSequence)
            Me.columnItemFieldName = New Global.System.Data.DataColumn("ItemFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldName)
            Me.columnItemFieldDescription = New Global.System.Data.DataColumn("ItemFieldDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldDescription)
            Me.columnItemFieldDataType = New Global.System.Data.DataColumn("ItemFieldDataType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldDataType)
            Me.columnItemFieldWidth = New Global.System.Data.DataColumn("ItemFieldWidth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldWidth)
            Me.columnItemFieldRequired = New Global.System.Data.DataColumn("ItemFieldRequired", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldRequired)
            Me.columnItemFieldDefaultValue = New Global.System.Data.DataColumn("ItemFieldDefaultValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldDefaultValue)
            Me.columnItemFieldFormatString = New Global.System.Data.DataColumn("ItemFieldFormatString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemFieldFormatString)
            Me.columnItemMappingFieldName = New Global.System.Data.DataColumn("ItemMappingFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMappingFieldName)
            Me.columnItemMappingFieldDescription = New Global.System.Data.DataColumn("ItemMappingFieldDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMappingFieldDescription)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnItemRemark3 = New Global.System.Data.DataColumn("ItemRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark3)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcWMSBCSTaskDID", New Global.System.Data.DataColumn() {Me.columnAcWMSBCSTaskDID}, True))
            Me.columnAcWMSBCSTaskDID.AllowDBNull = False
            Me.columnAcWMSBCSTaskDID.Unique = True
            Me.columnAcWMSBCSTaskDID.MaxLength = 40
            Me.columnAcWMSBCSTaskMID.AllowDBNull = False
            Me.columnAcWMSBCSTaskMID.MaxLength = 60
            Me.columnItemNo.AllowDBNull = False
            Me.columnItemDisplaySeq.AllowDBNull = False
            Me.columnItemFieldName.AllowDBNull = False
            Me.columnItemFieldName.MaxLength = 50
            Me.columnItemFieldDescription.AllowDBNull = False
            Me.columnItemFieldDescription.MaxLength = 100
            Me.columnItemFieldDataType.AllowDBNull = False
            Me.columnItemFieldDataType.MaxLength = 20
            Me.columnItemFieldWidth.AllowDBNull = False
            Me.columnItemFieldRequired.AllowDBNull = False
            Me.columnItemFieldRequired.MaxLength = 1
            Me.columnItemFieldFormatString.MaxLength = 50
            Me.columnItemMappingFieldName.MaxLength = 100
            Me.columnItemMappingFieldDescription.MaxLength = 100
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewAcWMSBCSTaskDRow() As AcWMSBCSTaskDRow
            Return CType(Me.NewRow, AcWMSBCSTaskDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWMSBCSTaskDRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWMSBCSTaskDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcWMSBCSTaskDRowChanged(Me, New AcWMSBCSTaskDRowChangeEvent(CType(e.Row, AcWMSBCSTaskDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcWMSBCSTaskDRowChanging(Me, New AcWMSBCSTaskDRowChangeEvent(CType(e.Row, AcWMSBCSTaskDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcWMSBCSTaskDRowDeleted(Me, New AcWMSBCSTaskDRowChangeEvent(CType(e.Row, AcWMSBCSTaskDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcWMSBCSTaskDRowDeleting(Me, New AcWMSBCSTaskDRowChangeEvent(CType(e.Row, AcWMSBCSTaskDRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveAcWMSBCSTaskDRow(ByVal row As AcWMSBCSTaskDRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22740AcWMSBCSTaskMDM = New ims22740AcWMSBCSTaskMDM()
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
            attribute2.FixedValue = "AcWMSBCSTaskDDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Partial Public Class AcWMSBCSTaskMRow
        Inherits Global.System.Data.DataRow

        Private tableAcWMSBCSTaskM As AcWMSBCSTaskMDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcWMSBCSTaskM = CType(Me.Table, AcWMSBCSTaskMDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWMSBCSTaskMID() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.AcWMSBCSTaskMIDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.AcWMSBCSTaskMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWMSBCSTaskMDesc() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.AcWMSBCSTaskMDescColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.AcWMSBCSTaskMDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TaskMethod() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.TaskMethodColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.TaskMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TaskRemark() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.TaskRemarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskRemark' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.TaskRemarkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TaskSeq() As Decimal
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.TaskSeqColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tableAcWMSBCSTaskM.TaskSeqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FileFormatType() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.FileFormatTypeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.FileFormatTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CSVDelimiter() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.CSVDelimiterColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.CSVDelimiterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FileFormatEncoding() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.FileFormatEncodingColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileFormatEncoding' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.FileFormatEncodingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FileFormatFileName() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.FileFormatFileNameColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.FileFormatFileNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentRemark() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.DocumentRemarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.DocumentRemarkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.ExtraRemark1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.ExtraRemark1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.ExtraRemark2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.ExtraRemark2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.ExtraRemark3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.ExtraRemark3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExtraRemark4() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.ExtraRemark4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.ExtraRemark4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DocumentNote() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.DocumentNoteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.DocumentNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableAcWMSBCSTaskM.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskM.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskM.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcWMSBCSTaskM' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableAcWMSBCSTaskM.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskM.StampColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableAcWMSBCSTaskM.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaskRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.TaskRemarkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaskRemarkNull()
            Me(Me.tableAcWMSBCSTaskM.TaskRemarkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFileFormatEncodingNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.FileFormatEncodingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFileFormatEncodingNull()
            Me(Me.tableAcWMSBCSTaskM.FileFormatEncodingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.DocumentRemarkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcWMSBCSTaskM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.ExtraRemark1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcWMSBCSTaskM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.ExtraRemark2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcWMSBCSTaskM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.ExtraRemark3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcWMSBCSTaskM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.ExtraRemark4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcWMSBCSTaskM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.DocumentNoteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcWMSBCSTaskM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            Me(Me.tableAcWMSBCSTaskM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.CreateDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcWMSBCSTaskM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            Me(Me.tableAcWMSBCSTaskM.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskM.EditDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            Me(Me.tableAcWMSBCSTaskM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcWMSBCSTaskDRow
        Inherits Global.System.Data.DataRow

        Private tableAcWMSBCSTaskD As AcWMSBCSTaskDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcWMSBCSTaskD = CType(Me.Table, AcWMSBCSTaskDDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWMSBCSTaskDID() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.AcWMSBCSTaskDIDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.AcWMSBCSTaskDIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWMSBCSTaskMID() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.AcWMSBCSTaskMIDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.AcWMSBCSTaskMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.ItemNoColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableAcWMSBCSTaskD.ItemNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.ItemDisplaySeqColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tableAcWMSBCSTaskD.ItemDisplaySeqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldSequence() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldSequenceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemFieldSequence' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldSequenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldName() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldNameColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldDescription() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldDescriptionColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldDataType() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldDataTypeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldDataTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldWidth() As Integer
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldWidthColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldWidthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldRequired() As String
            Get
                Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldRequiredColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldRequiredColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldDefaultValue() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldDefaultValueColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemFieldDefaultValue' in table 'AcWMSBCSTaskD' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldDefaultValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemFieldFormatString() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemFieldFormatStringColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemFieldFormatString' in table 'AcWMSBCSTaskD' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemFieldFormatStringColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemMappingFieldName() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemMappingFieldNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMappingFieldName' in table 'AcWMSBCSTaskD' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemMappingFieldNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemMappingFieldDescription() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemMappingFieldDescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMappingFieldDescription' in table 'AcWMSBCSTaskD' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemMappingFieldDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemRemark1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemRemark1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemRemark2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemRemark2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemRemark3() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.ItemRemark3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark3' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.ItemRemark3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.CreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.CreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.CreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableAcWMSBCSTaskD.CreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.EditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcWMSBCSTaskD.EditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.EditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableAcWMSBCSTaskD.EditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcWMSBCSTaskD.StampColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stamp' in table 'AcWMSBCSTaskD' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableAcWMSBCSTaskD.StampColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemFieldSequenceNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemFieldSequenceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemFieldSequenceNull()
            Me(Me.tableAcWMSBCSTaskD.ItemFieldSequenceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemFieldDefaultValueNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemFieldDefaultValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemFieldDefaultValueNull()
            Me(Me.tableAcWMSBCSTaskD.ItemFieldDefaultValueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemFieldFormatStringNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemFieldFormatStringColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemFieldFormatStringNull()
            Me(Me.tableAcWMSBCSTaskD.ItemFieldFormatStringColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemMappingFieldNameNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemMappingFieldNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemMappingFieldNameNull()
            Me(Me.tableAcWMSBCSTaskD.ItemMappingFieldNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemMappingFieldDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemMappingFieldDescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemMappingFieldDescriptionNull()
            Me(Me.tableAcWMSBCSTaskD.ItemMappingFieldDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemRemark1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemRemark1Null()
            Me(Me.tableAcWMSBCSTaskD.ItemRemark1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemRemark2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemRemark2Null()
            Me(Me.tableAcWMSBCSTaskD.ItemRemark2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.ItemRemark3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemRemark3Null()
            Me(Me.tableAcWMSBCSTaskD.ItemRemark3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.CreateByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateByNull()
            Me(Me.tableAcWMSBCSTaskD.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.CreateDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcWMSBCSTaskD.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.EditByColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditByNull()
            Me(Me.tableAcWMSBCSTaskD.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.EditDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditDateNull()
            Me(Me.tableAcWMSBCSTaskD.EditDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsStampNull() As Boolean
            Return Me.IsNull(Me.tableAcWMSBCSTaskD.StampColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetStampNull()
            Me(Me.tableAcWMSBCSTaskD.StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcWMSBCSTaskMRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcWMSBCSTaskMRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcWMSBCSTaskMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcWMSBCSTaskMRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class AcWMSBCSTaskDRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AcWMSBCSTaskDRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As AcWMSBCSTaskDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As AcWMSBCSTaskDRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

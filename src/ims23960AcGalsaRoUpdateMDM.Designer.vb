Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims23960AcGalsaRoUpdateMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims23960AcGalsaRoUpdateMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcGalsaRoUpdateM As AcGalsaRoUpdateMDataTable
    
    Private tableAcGalsaRoUpdateD As AcGalsaRoUpdateDDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcGalsaRoUpdateM")) Is Nothing) Then
                MyBase.Tables.Add(New AcGalsaRoUpdateMDataTable(ds.Tables("AcGalsaRoUpdateM")))
            End If
            If (Not (ds.Tables("AcGalsaRoUpdateD")) Is Nothing) Then
                MyBase.Tables.Add(New AcGalsaRoUpdateDDataTable(ds.Tables("AcGalsaRoUpdateD")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGalsaRoUpdateM() As AcGalsaRoUpdateMDataTable
        Get
            Return Me.tableAcGalsaRoUpdateM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcGalsaRoUpdateD() As AcGalsaRoUpdateDDataTable
        Get
            Return Me.tableAcGalsaRoUpdateD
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
        Dim cln As ims23960AcGalsaRoUpdateMDM = CType(MyBase.Clone,ims23960AcGalsaRoUpdateMDM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcGalsaRoUpdateM")) Is Nothing) Then
                MyBase.Tables.Add(New AcGalsaRoUpdateMDataTable(ds.Tables("AcGalsaRoUpdateM")))
            End If
            If (Not (ds.Tables("AcGalsaRoUpdateD")) Is Nothing) Then
                MyBase.Tables.Add(New AcGalsaRoUpdateDDataTable(ds.Tables("AcGalsaRoUpdateD")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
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
        Me.tableAcGalsaRoUpdateM = CType(MyBase.Tables("AcGalsaRoUpdateM"),AcGalsaRoUpdateMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGalsaRoUpdateM) Is Nothing) Then
                Me.tableAcGalsaRoUpdateM.InitVars
            End If
        End If
        Me.tableAcGalsaRoUpdateD = CType(MyBase.Tables("AcGalsaRoUpdateD"),AcGalsaRoUpdateDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGalsaRoUpdateD) Is Nothing) Then
                Me.tableAcGalsaRoUpdateD.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims23960AcGalsaRoUpdateMDM"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ims23960AcGalsaRoUpdateMDM.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcGalsaRoUpdateM = New AcGalsaRoUpdateMDataTable()
        MyBase.Tables.Add(Me.tableAcGalsaRoUpdateM)
        Me.tableAcGalsaRoUpdateD = New AcGalsaRoUpdateDDataTable()
        MyBase.Tables.Add(Me.tableAcGalsaRoUpdateD)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcGalsaRoUpdateM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcGalsaRoUpdateD() As Boolean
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
        Dim ds As ims23960AcGalsaRoUpdateMDM = New ims23960AcGalsaRoUpdateMDM()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcGalsaRoUpdateMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcGalsaRoUpdateMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcGalsaRoUpdateDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcGalsaRoUpdateDRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcGalsaRoUpdateMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGalsaRoUpdateMRow)
        
        Private columnAcGalsaRoUpdateMID As Global.System.Data.DataColumn
        
        Private columnAcGalsaRoUpdateMDesc As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnUpdateMethod As Global.System.Data.DataColumn
        
        Private columnUpdateType As Global.System.Data.DataColumn
        
        Private columnFTPHost As Global.System.Data.DataColumn
        
        Private columnFTPPort As Global.System.Data.DataColumn
        
        Private columnFTPUserName As Global.System.Data.DataColumn
        
        Private columnFTPPassword As Global.System.Data.DataColumn
        
        Private columnFTPPathHotfix As Global.System.Data.DataColumn
        
        Private columnFTPPathHotfixX64 As Global.System.Data.DataColumn
        
        Private columnFTPPathUpdate As Global.System.Data.DataColumn
        
        Private columnFTPPathUpdateX64 As Global.System.Data.DataColumn
        
        Private columnFTPPathUpgrade As Global.System.Data.DataColumn
        
        Private columnFTPPathUpgradeX64 As Global.System.Data.DataColumn
        
        Private columnHTTPPath As Global.System.Data.DataColumn
        
        Private columnHTTPPathX64 As Global.System.Data.DataColumn
        
        Private columnIsRequestDownload As Global.System.Data.DataColumn
        
        Private columnIsRequestUpdate As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcGalsaRoUpdateM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGalsaRoUpdateMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGalsaRoUpdateMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGalsaRoUpdateMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGalsaRoUpdateMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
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
        Public ReadOnly Property UpdateMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPathHotfixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPathHotfix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPathHotfixX64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPathHotfixX64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPathUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPathUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPathUpdateX64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPathUpdateX64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPathUpgradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPathUpgrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FTPPathUpgradeX64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTPPathUpgradeX64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HTTPPathX64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHTTPPathX64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRequestDownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRequestDownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRequestUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRequestUpdate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGalsaRoUpdateMRow
            Get
                Return CType(Me.Rows(index),AcGalsaRoUpdateMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateMRowChanging As AcGalsaRoUpdateMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateMRowChanged As AcGalsaRoUpdateMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateMRowDeleting As AcGalsaRoUpdateMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateMRowDeleted As AcGalsaRoUpdateMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGalsaRoUpdateMRow(ByVal row As AcGalsaRoUpdateMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGalsaRoUpdateMRow( _
                    ByVal AcGalsaRoUpdateMID As String,  _
                    ByVal AcGalsaRoUpdateMDesc As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal IsActive As String,  _
                    ByVal UpdateMethod As String,  _
                    ByVal UpdateType As String,  _
                    ByVal FTPHost As String,  _
                    ByVal FTPPort As Integer,  _
                    ByVal FTPUserName As String,  _
                    ByVal FTPPassword As String,  _
                    ByVal FTPPathHotfix As String,  _
                    ByVal FTPPathHotfixX64 As String,  _
                    ByVal FTPPathUpdate As String,  _
                    ByVal FTPPathUpdateX64 As String,  _
                    ByVal FTPPathUpgrade As String,  _
                    ByVal FTPPathUpgradeX64 As String,  _
                    ByVal HTTPPath As String,  _
                    ByVal HTTPPathX64 As String,  _
                    ByVal IsRequestDownload As String,  _
                    ByVal IsRequestUpdate As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcGalsaRoUpdateMRow
            Dim rowAcGalsaRoUpdateMRow As AcGalsaRoUpdateMRow = CType(Me.NewRow,AcGalsaRoUpdateMRow)
            Dim columnValuesArray() As Object = New Object() {AcGalsaRoUpdateMID, AcGalsaRoUpdateMDesc, DocumentDate, IsActive, UpdateMethod, UpdateType, FTPHost, FTPPort, FTPUserName, FTPPassword, FTPPathHotfix, FTPPathHotfixX64, FTPPathUpdate, FTPPathUpdateX64, FTPPathUpgrade, FTPPathUpgradeX64, HTTPPath, HTTPPathX64, IsRequestDownload, IsRequestUpdate, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcGalsaRoUpdateMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGalsaRoUpdateMRow)
            Return rowAcGalsaRoUpdateMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGalsaRoUpdateMID(ByVal AcGalsaRoUpdateMID As String) As AcGalsaRoUpdateMRow
            Return CType(Me.Rows.Find(New Object() {AcGalsaRoUpdateMID}),AcGalsaRoUpdateMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGalsaRoUpdateMDataTable = CType(MyBase.Clone,AcGalsaRoUpdateMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGalsaRoUpdateMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGalsaRoUpdateMID = MyBase.Columns("AcGalsaRoUpdateMID")
            Me.columnAcGalsaRoUpdateMDesc = MyBase.Columns("AcGalsaRoUpdateMDesc")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnUpdateMethod = MyBase.Columns("UpdateMethod")
            Me.columnUpdateType = MyBase.Columns("UpdateType")
            Me.columnFTPHost = MyBase.Columns("FTPHost")
            Me.columnFTPPort = MyBase.Columns("FTPPort")
            Me.columnFTPUserName = MyBase.Columns("FTPUserName")
            Me.columnFTPPassword = MyBase.Columns("FTPPassword")
            Me.columnFTPPathHotfix = MyBase.Columns("FTPPathHotfix")
            Me.columnFTPPathHotfixX64 = MyBase.Columns("FTPPathHotfixX64")
            Me.columnFTPPathUpdate = MyBase.Columns("FTPPathUpdate")
            Me.columnFTPPathUpdateX64 = MyBase.Columns("FTPPathUpdateX64")
            Me.columnFTPPathUpgrade = MyBase.Columns("FTPPathUpgrade")
            Me.columnFTPPathUpgradeX64 = MyBase.Columns("FTPPathUpgradeX64")
            Me.columnHTTPPath = MyBase.Columns("HTTPPath")
            Me.columnHTTPPathX64 = MyBase.Columns("HTTPPathX64")
            Me.columnIsRequestDownload = MyBase.Columns("IsRequestDownload")
            Me.columnIsRequestUpdate = MyBase.Columns("IsRequestUpdate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGalsaRoUpdateMID = New Global.System.Data.DataColumn("AcGalsaRoUpdateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGalsaRoUpdateMID)
            Me.columnAcGalsaRoUpdateMDesc = New Global.System.Data.DataColumn("AcGalsaRoUpdateMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGalsaRoUpdateMDesc)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnUpdateMethod = New Global.System.Data.DataColumn("UpdateMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateMethod)
            Me.columnUpdateType = New Global.System.Data.DataColumn("UpdateType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateType)
            Me.columnFTPHost = New Global.System.Data.DataColumn("FTPHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPHost)
            Me.columnFTPPort = New Global.System.Data.DataColumn("FTPPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPort)
            Me.columnFTPUserName = New Global.System.Data.DataColumn("FTPUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPUserName)
            Me.columnFTPPassword = New Global.System.Data.DataColumn("FTPPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPassword)
            Me.columnFTPPathHotfix = New Global.System.Data.DataColumn("FTPPathHotfix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathHotfix)
            Me.columnFTPPathHotfixX64 = New Global.System.Data.DataColumn("FTPPathHotfixX64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathHotfixX64)
            Me.columnFTPPathUpdate = New Global.System.Data.DataColumn("FTPPathUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathUpdate)
            Me.columnFTPPathUpdateX64 = New Global.System.Data.DataColumn("FTPPathUpdateX64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathUpdateX64)
            Me.columnFTPPathUpgrade = New Global.System.Data.DataColumn("FTPPathUpgrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathUpgrade)
            Me.columnFTPPathUpgradeX64 = New Global.System.Data.DataColumn("FTPPathUpgradeX64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPathUpgradeX64)
            Me.columnHTTPPath = New Global.System.Data.DataColumn("HTTPPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPPath)
            Me.columnHTTPPathX64 = New Global.System.Data.DataColumn("HTTPPathX64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTPPathX64)
            Me.columnIsRequestDownload = New Global.System.Data.DataColumn("IsRequestDownload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequestDownload)
            Me.columnIsRequestUpdate = New Global.System.Data.DataColumn("IsRequestUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequestUpdate)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGalsaRoUpdateMID}, true))
            Me.columnAcGalsaRoUpdateMID.AllowDBNull = false
            Me.columnAcGalsaRoUpdateMID.Unique = true
            Me.columnAcGalsaRoUpdateMID.Caption = "Update ID"
            Me.columnAcGalsaRoUpdateMID.MaxLength = 20
            Me.columnAcGalsaRoUpdateMDesc.AllowDBNull = false
            Me.columnAcGalsaRoUpdateMDesc.Caption = "Description"
            Me.columnAcGalsaRoUpdateMDesc.MaxLength = 100
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnUpdateMethod.AllowDBNull = false
            Me.columnUpdateMethod.Caption = "Update Method"
            Me.columnUpdateMethod.MaxLength = 20
            Me.columnUpdateType.AllowDBNull = false
            Me.columnUpdateType.Caption = "Update Type"
            Me.columnUpdateType.MaxLength = 20
            Me.columnFTPHost.AllowDBNull = false
            Me.columnFTPHost.Caption = "FTP Host"
            Me.columnFTPHost.MaxLength = 100
            Me.columnFTPPort.AllowDBNull = false
            Me.columnFTPPort.Caption = "FTP Port"
            Me.columnFTPUserName.AllowDBNull = false
            Me.columnFTPUserName.Caption = "FTP User Name"
            Me.columnFTPUserName.MaxLength = 100
            Me.columnFTPPassword.AllowDBNull = false
            Me.columnFTPPassword.Caption = "FTP Password"
            Me.columnFTPPassword.MaxLength = 100
            Me.columnFTPPathHotfix.AllowDBNull = false
            Me.columnFTPPathHotfix.Caption = "FTP Path Hotfix"
            Me.columnFTPPathHotfix.MaxLength = 500
            Me.columnFTPPathHotfixX64.AllowDBNull = false
            Me.columnFTPPathHotfixX64.Caption = "FTP Path HotfixX64"
            Me.columnFTPPathHotfixX64.MaxLength = 500
            Me.columnFTPPathUpdate.AllowDBNull = false
            Me.columnFTPPathUpdate.Caption = "FTP Path Update"
            Me.columnFTPPathUpdate.MaxLength = 500
            Me.columnFTPPathUpdateX64.AllowDBNull = false
            Me.columnFTPPathUpdateX64.Caption = "FTP Path UpdateX64"
            Me.columnFTPPathUpdateX64.MaxLength = 500
            Me.columnFTPPathUpgrade.AllowDBNull = false
            Me.columnFTPPathUpgrade.Caption = "FTP Path Upgrade"
            Me.columnFTPPathUpgrade.MaxLength = 500
            Me.columnFTPPathUpgradeX64.AllowDBNull = false
            Me.columnFTPPathUpgradeX64.Caption = "FTP Path UpgradeX64"
            Me.columnFTPPathUpgradeX64.MaxLength = 500
            Me.columnHTTPPath.AllowDBNull = false
            Me.columnHTTPPath.Caption = "HTT PPath"
            Me.columnHTTPPath.MaxLength = 500
            Me.columnHTTPPathX64.AllowDBNull = false
            Me.columnHTTPPathX64.Caption = "HTTP PathX64"
            Me.columnHTTPPathX64.MaxLength = 500
            Me.columnIsRequestDownload.AllowDBNull = false
            Me.columnIsRequestDownload.Caption = "Start Download after Register"
            Me.columnIsRequestDownload.MaxLength = 1
            Me.columnIsRequestUpdate.AllowDBNull = false
            Me.columnIsRequestUpdate.Caption = "Start Update after Download"
            Me.columnIsRequestUpdate.MaxLength = 1
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGalsaRoUpdateMRow() As AcGalsaRoUpdateMRow
            Return CType(Me.NewRow,AcGalsaRoUpdateMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGalsaRoUpdateMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGalsaRoUpdateMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGalsaRoUpdateMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateMRowChanged(Me, New AcGalsaRoUpdateMRowChangeEvent(CType(e.Row,AcGalsaRoUpdateMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGalsaRoUpdateMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateMRowChanging(Me, New AcGalsaRoUpdateMRowChangeEvent(CType(e.Row,AcGalsaRoUpdateMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGalsaRoUpdateMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateMRowDeleted(Me, New AcGalsaRoUpdateMRowChangeEvent(CType(e.Row,AcGalsaRoUpdateMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGalsaRoUpdateMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateMRowDeleting(Me, New AcGalsaRoUpdateMRowChangeEvent(CType(e.Row,AcGalsaRoUpdateMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcGalsaRoUpdateMRow(ByVal row As AcGalsaRoUpdateMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims23960AcGalsaRoUpdateMDM = New ims23960AcGalsaRoUpdateMDM()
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
            attribute2.FixedValue = "AcGalsaRoUpdateMDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcGalsaRoUpdateDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGalsaRoUpdateDRow)
        
        Private columnAcGalsaRoUpdateDID As Global.System.Data.DataColumn
        
        Private columnAcGalsaRoUpdateMID As Global.System.Data.DataColumn
        
        Private columnGalsaRoGUID As Global.System.Data.DataColumn
        
        Private columnHostName As Global.System.Data.DataColumn
        
        Private columnIPAddress As Global.System.Data.DataColumn
        
        Private columnMacAddress As Global.System.Data.DataColumn
        
        Private columnProcessStage As Global.System.Data.DataColumn
        
        Private columnProcessLog As Global.System.Data.DataColumn
        
        Private columnIsRequestDownload As Global.System.Data.DataColumn
        
        Private columnIsRequestUpdate As Global.System.Data.DataColumn
        
        Private columnIsRequestRestart As Global.System.Data.DataColumn
        
        Private columnProductVersionBefore As Global.System.Data.DataColumn
        
        Private columnIsDownloadInitiated As Global.System.Data.DataColumn
        
        Private columnDownloadStartTime As Global.System.Data.DataColumn
        
        Private columnDownloadEndTime As Global.System.Data.DataColumn
        
        Private columnDownloadedFileName As Global.System.Data.DataColumn
        
        Private columnDownloadProcessLog As Global.System.Data.DataColumn
        
        Private columnIsDownloadComplete As Global.System.Data.DataColumn
        
        Private columnUpdateStartTime As Global.System.Data.DataColumn
        
        Private columnUpdateEndTime As Global.System.Data.DataColumn
        
        Private columnUpdateProcessLog As Global.System.Data.DataColumn
        
        Private columnIsUpdateProcessComplete As Global.System.Data.DataColumn
        
        Private columnProductVersionAfter As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcGalsaRoUpdateD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGalsaRoUpdateDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGalsaRoUpdateDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGalsaRoUpdateMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGalsaRoUpdateMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GalsaRoGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGalsaRoGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HostNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHostName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IPAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MacAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessStageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessStage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRequestDownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRequestDownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRequestUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRequestUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRequestRestartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRequestRestart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductVersionBeforeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductVersionBefore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDownloadInitiatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDownloadInitiated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DownloadStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DownloadEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DownloadedFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadedFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DownloadProcessLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownloadProcessLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDownloadCompleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDownloadComplete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UpdateProcessLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateProcessLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsUpdateProcessCompleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsUpdateProcessComplete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductVersionAfterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductVersionAfter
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGalsaRoUpdateDRow
            Get
                Return CType(Me.Rows(index),AcGalsaRoUpdateDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateDRowChanging As AcGalsaRoUpdateDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateDRowChanged As AcGalsaRoUpdateDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateDRowDeleting As AcGalsaRoUpdateDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGalsaRoUpdateDRowDeleted As AcGalsaRoUpdateDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGalsaRoUpdateDRow(ByVal row As AcGalsaRoUpdateDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGalsaRoUpdateDRow( _
                    ByVal AcGalsaRoUpdateDID As Long,  _
                    ByVal AcGalsaRoUpdateMID As String,  _
                    ByVal GalsaRoGUID As String,  _
                    ByVal HostName As String,  _
                    ByVal IPAddress As String,  _
                    ByVal MacAddress As String,  _
                    ByVal ProcessStage As String,  _
                    ByVal ProcessLog As String,  _
                    ByVal IsRequestDownload As String,  _
                    ByVal IsRequestUpdate As String,  _
                    ByVal IsRequestRestart As String,  _
                    ByVal ProductVersionBefore As String,  _
                    ByVal IsDownloadInitiated As String,  _
                    ByVal DownloadStartTime As Date,  _
                    ByVal DownloadEndTime As Date,  _
                    ByVal DownloadedFileName As String,  _
                    ByVal DownloadProcessLog As String,  _
                    ByVal IsDownloadComplete As String,  _
                    ByVal UpdateStartTime As Date,  _
                    ByVal UpdateEndTime As Date,  _
                    ByVal UpdateProcessLog As String,  _
                    ByVal IsUpdateProcessComplete As String,  _
                    ByVal ProductVersionAfter As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcGalsaRoUpdateDRow
            Dim rowAcGalsaRoUpdateDRow As AcGalsaRoUpdateDRow = CType(Me.NewRow,AcGalsaRoUpdateDRow)
            Dim columnValuesArray() As Object = New Object() {AcGalsaRoUpdateDID, AcGalsaRoUpdateMID, GalsaRoGUID, HostName, IPAddress, MacAddress, ProcessStage, ProcessLog, IsRequestDownload, IsRequestUpdate, IsRequestRestart, ProductVersionBefore, IsDownloadInitiated, DownloadStartTime, DownloadEndTime, DownloadedFileName, DownloadProcessLog, IsDownloadComplete, UpdateStartTime, UpdateEndTime, UpdateProcessLog, IsUpdateProcessComplete, ProductVersionAfter, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcGalsaRoUpdateDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGalsaRoUpdateDRow)
            Return rowAcGalsaRoUpdateDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGalsaRoUpdateDID(ByVal AcGalsaRoUpdateDID As Long) As AcGalsaRoUpdateDRow
            Return CType(Me.Rows.Find(New Object() {AcGalsaRoUpdateDID}),AcGalsaRoUpdateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGalsaRoUpdateDDataTable = CType(MyBase.Clone,AcGalsaRoUpdateDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGalsaRoUpdateDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGalsaRoUpdateDID = MyBase.Columns("AcGalsaRoUpdateDID")
            Me.columnAcGalsaRoUpdateMID = MyBase.Columns("AcGalsaRoUpdateMID")
            Me.columnGalsaRoGUID = MyBase.Columns("GalsaRoGUID")
            Me.columnHostName = MyBase.Columns("HostName")
            Me.columnIPAddress = MyBase.Columns("IPAddress")
            Me.columnMacAddress = MyBase.Columns("MacAddress")
            Me.columnProcessStage = MyBase.Columns("ProcessStage")
            Me.columnProcessLog = MyBase.Columns("ProcessLog")
            Me.columnIsRequestDownload = MyBase.Columns("IsRequestDownload")
            Me.columnIsRequestUpdate = MyBase.Columns("IsRequestUpdate")
            Me.columnIsRequestRestart = MyBase.Columns("IsRequestRestart")
            Me.columnProductVersionBefore = MyBase.Columns("ProductVersionBefore")
            Me.columnIsDownloadInitiated = MyBase.Columns("IsDownloadInitiated")
            Me.columnDownloadStartTime = MyBase.Columns("DownloadStartTime")
            Me.columnDownloadEndTime = MyBase.Columns("DownloadEndTime")
            Me.columnDownloadedFileName = MyBase.Columns("DownloadedFileName")
            Me.columnDownloadProcessLog = MyBase.Columns("DownloadProcessLog")
            Me.columnIsDownloadComplete = MyBase.Columns("IsDownloadComplete")
            Me.columnUpdateStartTime = MyBase.Columns("UpdateStartTime")
            Me.columnUpdateEndTime = MyBase.Columns("UpdateEndTime")
            Me.columnUpdateProcessLog = MyBase.Columns("UpdateProcessLog")
            Me.columnIsUpdateProcessComplete = MyBase.Columns("IsUpdateProcessComplete")
            Me.columnProductVersionAfter = MyBase.Columns("ProductVersionAfter")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGalsaRoUpdateDID = New Global.System.Data.DataColumn("AcGalsaRoUpdateDID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGalsaRoUpdateDID)
            Me.columnAcGalsaRoUpdateMID = New Global.System.Data.DataColumn("AcGalsaRoUpdateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGalsaRoUpdateMID)
            Me.columnGalsaRoGUID = New Global.System.Data.DataColumn("GalsaRoGUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGalsaRoGUID)
            Me.columnHostName = New Global.System.Data.DataColumn("HostName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostName)
            Me.columnIPAddress = New Global.System.Data.DataColumn("IPAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPAddress)
            Me.columnMacAddress = New Global.System.Data.DataColumn("MacAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacAddress)
            Me.columnProcessStage = New Global.System.Data.DataColumn("ProcessStage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessStage)
            Me.columnProcessLog = New Global.System.Data.DataColumn("ProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessLog)
            Me.columnIsRequestDownload = New Global.System.Data.DataColumn("IsRequestDownload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequestDownload)
            Me.columnIsRequestUpdate = New Global.System.Data.DataColumn("IsRequestUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequestUpdate)
            Me.columnIsRequestRestart = New Global.System.Data.DataColumn("IsRequestRestart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequestRestart)
            Me.columnProductVersionBefore = New Global.System.Data.DataColumn("ProductVersionBefore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductVersionBefore)
            Me.columnIsDownloadInitiated = New Global.System.Data.DataColumn("IsDownloadInitiated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDownloadInitiated)
            Me.columnDownloadStartTime = New Global.System.Data.DataColumn("DownloadStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadStartTime)
            Me.columnDownloadEndTime = New Global.System.Data.DataColumn("DownloadEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadEndTime)
            Me.columnDownloadedFileName = New Global.System.Data.DataColumn("DownloadedFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadedFileName)
            Me.columnDownloadProcessLog = New Global.System.Data.DataColumn("DownloadProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadProcessLog)
            Me.columnIsDownloadComplete = New Global.System.Data.DataColumn("IsDownloadComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDownloadComplete)
            Me.columnUpdateStartTime = New Global.System.Data.DataColumn("UpdateStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateStartTime)
            Me.columnUpdateEndTime = New Global.System.Data.DataColumn("UpdateEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateEndTime)
            Me.columnUpdateProcessLog = New Global.System.Data.DataColumn("UpdateProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateProcessLog)
            Me.columnIsUpdateProcessComplete = New Global.System.Data.DataColumn("IsUpdateProcessComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateProcessComplete)
            Me.columnProductVersionAfter = New Global.System.Data.DataColumn("ProductVersionAfter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductVersionAfter)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGalsaRoUpdateDID}, true))
            Me.columnAcGalsaRoUpdateDID.AllowDBNull = false
            Me.columnAcGalsaRoUpdateDID.ReadOnly = true
            Me.columnAcGalsaRoUpdateDID.Unique = true
            Me.columnAcGalsaRoUpdateDID.Caption = "Record ID"
            Me.columnAcGalsaRoUpdateMID.AllowDBNull = false
            Me.columnAcGalsaRoUpdateMID.Caption = "Update ID"
            Me.columnGalsaRoGUID.AllowDBNull = false
            Me.columnGalsaRoGUID.Caption = "GalsaRo GUID"
            Me.columnGalsaRoGUID.MaxLength = 40
            Me.columnHostName.AllowDBNull = false
            Me.columnHostName.Caption = "Host Name"
            Me.columnHostName.MaxLength = 100
            Me.columnIPAddress.AllowDBNull = false
            Me.columnIPAddress.Caption = "IP Address"
            Me.columnIPAddress.MaxLength = 100
            Me.columnMacAddress.AllowDBNull = false
            Me.columnMacAddress.Caption = "Mac Address"
            Me.columnMacAddress.MaxLength = 100
            Me.columnProcessStage.Caption = "Process Stage"
            Me.columnProcessStage.MaxLength = 20
            Me.columnProcessLog.Caption = "Process Log"
            Me.columnIsRequestDownload.AllowDBNull = false
            Me.columnIsRequestDownload.Caption = "Is Request Download"
            Me.columnIsRequestDownload.MaxLength = 1
            Me.columnIsRequestUpdate.AllowDBNull = false
            Me.columnIsRequestUpdate.Caption = "Is Request Update"
            Me.columnIsRequestUpdate.MaxLength = 1
            Me.columnIsRequestRestart.AllowDBNull = false
            Me.columnIsRequestRestart.Caption = "Is Request Restart"
            Me.columnIsRequestRestart.MaxLength = 1
            Me.columnProductVersionBefore.Caption = "Product Version Before"
            Me.columnProductVersionBefore.MaxLength = 40
            Me.columnIsDownloadInitiated.AllowDBNull = false
            Me.columnIsDownloadInitiated.Caption = "Is Download Initiated"
            Me.columnIsDownloadInitiated.MaxLength = 1
            Me.columnDownloadStartTime.Caption = "Download Start Time"
            Me.columnDownloadEndTime.Caption = "Download End Time"
            Me.columnDownloadedFileName.Caption = "Downloaded File Name"
            Me.columnDownloadedFileName.MaxLength = 500
            Me.columnDownloadProcessLog.Caption = "Download Process Log"
            Me.columnIsDownloadComplete.AllowDBNull = false
            Me.columnIsDownloadComplete.Caption = "Is Download Complete"
            Me.columnIsDownloadComplete.MaxLength = 1
            Me.columnUpdateStartTime.Caption = "Update Start Time"
            Me.columnUpdateEndTime.Caption = "Update End Time"
            Me.columnUpdateProcessLog.Caption = "Update Process Log"
            Me.columnIsUpdateProcessComplete.AllowDBNull = false
            Me.columnIsUpdateProcessComplete.Caption = "Is Update Process Complete"
            Me.columnIsUpdateProcessComplete.MaxLength = 1
            Me.columnProductVersionAfter.MaxLength = 40
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGalsaRoUpdateDRow() As AcGalsaRoUpdateDRow
            Return CType(Me.NewRow,AcGalsaRoUpdateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGalsaRoUpdateDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGalsaRoUpdateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGalsaRoUpdateDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateDRowChanged(Me, New AcGalsaRoUpdateDRowChangeEvent(CType(e.Row,AcGalsaRoUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGalsaRoUpdateDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateDRowChanging(Me, New AcGalsaRoUpdateDRowChangeEvent(CType(e.Row,AcGalsaRoUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGalsaRoUpdateDRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateDRowDeleted(Me, New AcGalsaRoUpdateDRowChangeEvent(CType(e.Row,AcGalsaRoUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGalsaRoUpdateDRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGalsaRoUpdateDRowDeleting(Me, New AcGalsaRoUpdateDRowChangeEvent(CType(e.Row,AcGalsaRoUpdateDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcGalsaRoUpdateDRow(ByVal row As AcGalsaRoUpdateDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims23960AcGalsaRoUpdateMDM = New ims23960AcGalsaRoUpdateMDM()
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
            attribute2.FixedValue = "AcGalsaRoUpdateDDataTable"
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
    Partial Public Class AcGalsaRoUpdateMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGalsaRoUpdateM As AcGalsaRoUpdateMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGalsaRoUpdateM = CType(Me.Table,AcGalsaRoUpdateMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGalsaRoUpdateMID() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.AcGalsaRoUpdateMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.AcGalsaRoUpdateMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGalsaRoUpdateMDesc() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.AcGalsaRoUpdateMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.AcGalsaRoUpdateMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateMethod() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.UpdateMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.UpdateMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateType() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.UpdateTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.UpdateTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPHost() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPHostColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPort() As Integer
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPortColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPUserName() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPUserNameColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPassword() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPasswordColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPathHotfix() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPathHotfixColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPathHotfixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPathHotfixX64() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPathHotfixX64Column),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPathHotfixX64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPathUpdate() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPathUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPathUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPathUpdateX64() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPathUpdateX64Column),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPathUpdateX64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPathUpgrade() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPathUpgradeColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPathUpgradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FTPPathUpgradeX64() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.FTPPathUpgradeX64Column),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.FTPPathUpgradeX64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPPath() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.HTTPPathColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.HTTPPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HTTPPathX64() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.HTTPPathX64Column),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.HTTPPathX64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRequestDownload() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.IsRequestDownloadColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.IsRequestDownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRequestUpdate() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.IsRequestUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.IsRequestUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGalsaRoUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGalsaRoUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGalsaRoUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGalsaRoUpdateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcGalsaRoUpdateM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcGalsaRoUpdateM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcGalsaRoUpdateM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGalsaRoUpdateM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcGalsaRoUpdateDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGalsaRoUpdateD As AcGalsaRoUpdateDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGalsaRoUpdateD = CType(Me.Table,AcGalsaRoUpdateDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGalsaRoUpdateDID() As Long
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.AcGalsaRoUpdateDIDColumn),Long)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.AcGalsaRoUpdateDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGalsaRoUpdateMID() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.AcGalsaRoUpdateMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.AcGalsaRoUpdateMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GalsaRoGUID() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.GalsaRoGUIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.GalsaRoGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HostName() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.HostNameColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.HostNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IPAddress() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.IPAddressColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.IPAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MacAddress() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.MacAddressColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.MacAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessStage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.ProcessStageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessStage' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.ProcessStageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.ProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessLog' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.ProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRequestDownload() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.IsRequestDownloadColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.IsRequestDownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRequestUpdate() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.IsRequestUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.IsRequestUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRequestRestart() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.IsRequestRestartColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.IsRequestRestartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductVersionBefore() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.ProductVersionBeforeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductVersionBefore' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.ProductVersionBeforeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDownloadInitiated() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.IsDownloadInitiatedColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.IsDownloadInitiatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownloadStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.DownloadStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadStartTime' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.DownloadStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownloadEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.DownloadEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadEndTime' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.DownloadEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownloadedFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.DownloadedFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadedFileName' in table 'AcGalsaRoUpdateD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.DownloadedFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownloadProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.DownloadProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadProcessLog' in table 'AcGalsaRoUpdateD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.DownloadProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDownloadComplete() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.IsDownloadCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.IsDownloadCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateStartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.UpdateStartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateStartTime' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.UpdateStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.UpdateEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateEndTime' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.UpdateEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.UpdateProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdateProcessLog' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.UpdateProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsUpdateProcessComplete() As String
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.IsUpdateProcessCompleteColumn),String)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.IsUpdateProcessCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductVersionAfter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.ProductVersionAfterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductVersionAfter' in table 'AcGalsaRoUpdateD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.ProductVersionAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGalsaRoUpdateD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGalsaRoUpdateD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGalsaRoUpdateD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGalsaRoUpdateD.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProcessStageNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.ProcessStageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProcessStageNull()
            Me(Me.tableAcGalsaRoUpdateD.ProcessStageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProcessLogNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.ProcessLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProcessLogNull()
            Me(Me.tableAcGalsaRoUpdateD.ProcessLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductVersionBeforeNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.ProductVersionBeforeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductVersionBeforeNull()
            Me(Me.tableAcGalsaRoUpdateD.ProductVersionBeforeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownloadStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.DownloadStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownloadStartTimeNull()
            Me(Me.tableAcGalsaRoUpdateD.DownloadStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownloadEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.DownloadEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownloadEndTimeNull()
            Me(Me.tableAcGalsaRoUpdateD.DownloadEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownloadedFileNameNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.DownloadedFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownloadedFileNameNull()
            Me(Me.tableAcGalsaRoUpdateD.DownloadedFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDownloadProcessLogNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.DownloadProcessLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDownloadProcessLogNull()
            Me(Me.tableAcGalsaRoUpdateD.DownloadProcessLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpdateStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.UpdateStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpdateStartTimeNull()
            Me(Me.tableAcGalsaRoUpdateD.UpdateStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpdateEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.UpdateEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpdateEndTimeNull()
            Me(Me.tableAcGalsaRoUpdateD.UpdateEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpdateProcessLogNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.UpdateProcessLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpdateProcessLogNull()
            Me(Me.tableAcGalsaRoUpdateD.UpdateProcessLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductVersionAfterNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.ProductVersionAfterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductVersionAfterNull()
            Me(Me.tableAcGalsaRoUpdateD.ProductVersionAfterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcGalsaRoUpdateD.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcGalsaRoUpdateD.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcGalsaRoUpdateD.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGalsaRoUpdateD.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGalsaRoUpdateD.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcGalsaRoUpdateMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcGalsaRoUpdateMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcGalsaRoUpdateMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcGalsaRoUpdateMRow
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
    Public Class AcGalsaRoUpdateDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcGalsaRoUpdateDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcGalsaRoUpdateDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcGalsaRoUpdateDRow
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

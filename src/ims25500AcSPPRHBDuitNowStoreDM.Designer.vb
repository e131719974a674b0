'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25500AcSPPRHBDuitNowStoreDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims25500AcSPPRHBDuitNowStoreDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcSPPRHBDuitNowStore As AcSPPRHBDuitNowStoreDataTable
    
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
            If (Not (ds.Tables("AcSPPRHBDuitNowStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcSPPRHBDuitNowStoreDataTable(ds.Tables("AcSPPRHBDuitNowStore")))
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
    Public ReadOnly Property AcSPPRHBDuitNowStore() As AcSPPRHBDuitNowStoreDataTable
        Get
            Return Me.tableAcSPPRHBDuitNowStore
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
        Dim cln As ims25500AcSPPRHBDuitNowStoreDM = CType(MyBase.Clone,ims25500AcSPPRHBDuitNowStoreDM)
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
            If (Not (ds.Tables("AcSPPRHBDuitNowStore")) Is Nothing) Then
                MyBase.Tables.Add(New AcSPPRHBDuitNowStoreDataTable(ds.Tables("AcSPPRHBDuitNowStore")))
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
        Me.tableAcSPPRHBDuitNowStore = CType(MyBase.Tables("AcSPPRHBDuitNowStore"),AcSPPRHBDuitNowStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSPPRHBDuitNowStore) Is Nothing) Then
                Me.tableAcSPPRHBDuitNowStore.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25500AcSPPRHBDuitNowStoreDM"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ims25500AcSPPRHBDuitNowStoreDM.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSPPRHBDuitNowStore = New AcSPPRHBDuitNowStoreDataTable()
        MyBase.Tables.Add(Me.tableAcSPPRHBDuitNowStore)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSPPRHBDuitNowStore() As Boolean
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
        Dim ds As ims25500AcSPPRHBDuitNowStoreDM = New ims25500AcSPPRHBDuitNowStoreDM()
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
    Public Delegate Sub AcSPPRHBDuitNowStoreRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSPPRHBDuitNowStoreRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcSPPRHBDuitNowStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSPPRHBDuitNowStoreRow)
        
        Private columnAcSPPRHBDuitNowStoreID As Global.System.Data.DataColumn
        
        Private columnAcSPPRHBDuitNowStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcTerminalID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnAcBRIRERELStoreID As Global.System.Data.DataColumn
        
        Private columnAcSPPRHBDuitNowUserID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcBRIRERELStoreDesc As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientID As Global.System.Data.DataColumn
        
        Private columnBRIRERELClientSecret As Global.System.Data.DataColumn
        
        Private columnBRIRERELRoleID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowMerchantID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowOutletID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowOutletName As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowManagerID As Global.System.Data.DataColumn
        
        Private columnRHBDuitNowManagerName As Global.System.Data.DataColumn
        
        Private columnIsValidBRIRERELClientID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSPPRHBDuitNowStore"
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
        Public ReadOnly Property AcSPPRHBDuitNowStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSPPRHBDuitNowStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSPPRHBDuitNowStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSPPRHBDuitNowStoreDesc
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
        Public ReadOnly Property AcTerminalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTerminalID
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
        Public ReadOnly Property AcBRIRERELStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBRIRERELStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSPPRHBDuitNowUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSPPRHBDuitNowUserID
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
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSPPRHBDuitNowStoreRow
            Get
                Return CType(Me.Rows(index),AcSPPRHBDuitNowStoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSPPRHBDuitNowStoreRowChanging As AcSPPRHBDuitNowStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSPPRHBDuitNowStoreRowChanged As AcSPPRHBDuitNowStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSPPRHBDuitNowStoreRowDeleting As AcSPPRHBDuitNowStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSPPRHBDuitNowStoreRowDeleted As AcSPPRHBDuitNowStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSPPRHBDuitNowStoreRow(ByVal row As AcSPPRHBDuitNowStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSPPRHBDuitNowStoreRow( _
                    ByVal AcSPPRHBDuitNowStoreID As String,  _
                    ByVal AcSPPRHBDuitNowStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcTerminalID As String,  _
                    ByVal IsActive As String,  _
                    ByVal AcBRIRERELStoreID As String,  _
                    ByVal AcSPPRHBDuitNowUserID As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcBRIRERELStoreDesc As String,  _
                    ByVal BRIRERELClientID As String,  _
                    ByVal BRIRERELClientSecret As String,  _
                    ByVal BRIRERELRoleID As String,  _
                    ByVal RHBDuitNowMerchantID As String,  _
                    ByVal RHBDuitNowOutletID As String,  _
                    ByVal RHBDuitNowOutletName As String,  _
                    ByVal RHBDuitNowManagerID As String,  _
                    ByVal RHBDuitNowManagerName As String,  _
                    ByVal IsValidBRIRERELClientID As String) As AcSPPRHBDuitNowStoreRow
            Dim rowAcSPPRHBDuitNowStoreRow As AcSPPRHBDuitNowStoreRow = CType(Me.NewRow,AcSPPRHBDuitNowStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcSPPRHBDuitNowStoreID, AcSPPRHBDuitNowStoreDesc, AcCompanyID, AcLocationID, AcTerminalID, IsActive, AcBRIRERELStoreID, AcSPPRHBDuitNowUserID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationDesc, AcBRIRERELStoreDesc, BRIRERELClientID, BRIRERELClientSecret, BRIRERELRoleID, RHBDuitNowMerchantID, RHBDuitNowOutletID, RHBDuitNowOutletName, RHBDuitNowManagerID, RHBDuitNowManagerName, IsValidBRIRERELClientID}
            rowAcSPPRHBDuitNowStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSPPRHBDuitNowStoreRow)
            Return rowAcSPPRHBDuitNowStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSPPRHBDuitNowStoreDataTable = CType(MyBase.Clone,AcSPPRHBDuitNowStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSPPRHBDuitNowStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSPPRHBDuitNowStoreID = MyBase.Columns("AcSPPRHBDuitNowStoreID")
            Me.columnAcSPPRHBDuitNowStoreDesc = MyBase.Columns("AcSPPRHBDuitNowStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcTerminalID = MyBase.Columns("AcTerminalID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnAcBRIRERELStoreID = MyBase.Columns("AcBRIRERELStoreID")
            Me.columnAcSPPRHBDuitNowUserID = MyBase.Columns("AcSPPRHBDuitNowUserID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcBRIRERELStoreDesc = MyBase.Columns("AcBRIRERELStoreDesc")
            Me.columnBRIRERELClientID = MyBase.Columns("BRIRERELClientID")
            Me.columnBRIRERELClientSecret = MyBase.Columns("BRIRERELClientSecret")
            Me.columnBRIRERELRoleID = MyBase.Columns("BRIRERELRoleID")
            Me.columnRHBDuitNowMerchantID = MyBase.Columns("RHBDuitNowMerchantID")
            Me.columnRHBDuitNowOutletID = MyBase.Columns("RHBDuitNowOutletID")
            Me.columnRHBDuitNowOutletName = MyBase.Columns("RHBDuitNowOutletName")
            Me.columnRHBDuitNowManagerID = MyBase.Columns("RHBDuitNowManagerID")
            Me.columnRHBDuitNowManagerName = MyBase.Columns("RHBDuitNowManagerName")
            Me.columnIsValidBRIRERELClientID = MyBase.Columns("IsValidBRIRERELClientID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSPPRHBDuitNowStoreID = New Global.System.Data.DataColumn("AcSPPRHBDuitNowStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSPPRHBDuitNowStoreID)
            Me.columnAcSPPRHBDuitNowStoreDesc = New Global.System.Data.DataColumn("AcSPPRHBDuitNowStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSPPRHBDuitNowStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcTerminalID = New Global.System.Data.DataColumn("AcTerminalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTerminalID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnAcBRIRERELStoreID = New Global.System.Data.DataColumn("AcBRIRERELStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBRIRERELStoreID)
            Me.columnAcSPPRHBDuitNowUserID = New Global.System.Data.DataColumn("AcSPPRHBDuitNowUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSPPRHBDuitNowUserID)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcBRIRERELStoreDesc = New Global.System.Data.DataColumn("AcBRIRERELStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBRIRERELStoreDesc)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcSPPRHBDuitNowStoreID}, false))
            Me.columnAcSPPRHBDuitNowStoreID.AllowDBNull = false
            Me.columnAcSPPRHBDuitNowStoreID.Unique = true
            Me.columnAcSPPRHBDuitNowStoreID.Caption = "Store ID"
            Me.columnAcSPPRHBDuitNowStoreID.MaxLength = 20
            Me.columnAcSPPRHBDuitNowStoreDesc.AllowDBNull = false
            Me.columnAcSPPRHBDuitNowStoreDesc.Caption = "Description"
            Me.columnAcSPPRHBDuitNowStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcTerminalID.AllowDBNull = false
            Me.columnAcTerminalID.Caption = "Terminal ID"
            Me.columnAcTerminalID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcBRIRERELStoreDesc.AllowDBNull = false
            Me.columnAcBRIRERELStoreDesc.Caption = "BRIREREL Store Description"
            Me.columnAcBRIRERELStoreDesc.MaxLength = 100
            Me.columnBRIRERELClientID.Caption = "BRIREREL Client ID"
            Me.columnBRIRERELClientID.MaxLength = 40
            Me.columnBRIRERELClientSecret.Caption = "BRIREREL Client Secret"
            Me.columnBRIRERELRoleID.Caption = "BRIREREL Role ID"
            Me.columnBRIRERELRoleID.MaxLength = 40
            Me.columnRHBDuitNowMerchantID.Caption = "RHB DuitNow Merchant ID"
            Me.columnRHBDuitNowMerchantID.MaxLength = 255
            Me.columnRHBDuitNowOutletID.Caption = "RHB DuitNow Outlet ID"
            Me.columnRHBDuitNowOutletID.MaxLength = 255
            Me.columnRHBDuitNowOutletName.Caption = "RHB DuitNow Outlet Name"
            Me.columnRHBDuitNowOutletName.MaxLength = 255
            Me.columnRHBDuitNowManagerID.Caption = "RHB DuitNow Manager ID"
            Me.columnRHBDuitNowManagerID.MaxLength = 255
            Me.columnRHBDuitNowManagerName.Caption = "RHB DuitNow Manager Name"
            Me.columnRHBDuitNowManagerName.MaxLength = 255
            Me.columnIsValidBRIRERELClientID.Caption = "Is Valid BRIREREL Client ID"
            Me.columnIsValidBRIRERELClientID.DefaultValue = CType("N",String)
            Me.columnIsValidBRIRERELClientID.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSPPRHBDuitNowStoreRow() As AcSPPRHBDuitNowStoreRow
            Return CType(Me.NewRow,AcSPPRHBDuitNowStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSPPRHBDuitNowStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSPPRHBDuitNowStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSPPRHBDuitNowStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowStoreRowChanged(Me, New AcSPPRHBDuitNowStoreRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSPPRHBDuitNowStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowStoreRowChanging(Me, New AcSPPRHBDuitNowStoreRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSPPRHBDuitNowStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowStoreRowDeleted(Me, New AcSPPRHBDuitNowStoreRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSPPRHBDuitNowStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSPPRHBDuitNowStoreRowDeleting(Me, New AcSPPRHBDuitNowStoreRowChangeEvent(CType(e.Row,AcSPPRHBDuitNowStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSPPRHBDuitNowStoreRow(ByVal row As AcSPPRHBDuitNowStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25500AcSPPRHBDuitNowStoreDM = New ims25500AcSPPRHBDuitNowStoreDM()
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
            attribute2.FixedValue = "AcSPPRHBDuitNowStoreDataTable"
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
    Public Class AcSPPRHBDuitNowStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSPPRHBDuitNowStore As AcSPPRHBDuitNowStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSPPRHBDuitNowStore = CType(Me.Table,AcSPPRHBDuitNowStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSPPRHBDuitNowStoreID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSPPRHBDuitNowStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTerminalID() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcTerminalIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcTerminalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBRIRERELStoreID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcBRIRERELStoreIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcBRIRERELStoreID' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcBRIRERELStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSPPRHBDuitNowUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSPPRHBDuitNowUserID' in table 'AcSPPRHBDuitNowStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.StampColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stamp' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBRIRERELStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcSPPRHBDuitNowStore.AcBRIRERELStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.AcBRIRERELStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRIRERELClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientID' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRIRERELClientSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELClientSecret' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRIRERELRoleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELRoleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRIRERELRoleID' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELRoleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowMerchantID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowMerchantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowMerchantID' in table 'AcSPPRHBDuitNowStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowMerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowOutletID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowOutletID' in table 'AcSPPRHBDuitNowStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowOutletName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowOutletName' in table 'AcSPPRHBDuitNowStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowManagerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowManagerID' in table 'AcSPPRHBDuitNowStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RHBDuitNowManagerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RHBDuitNowManagerName' in table 'AcSPPRHBDuitNowStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsValidBRIRERELClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSPPRHBDuitNowStore.IsValidBRIRERELClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsValidBRIRERELClientID' in table 'AcSPPRHBDuitNowStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSPPRHBDuitNowStore.IsValidBRIRERELClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcBRIRERELStoreIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.AcBRIRERELStoreIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcBRIRERELStoreIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.AcBRIRERELStoreIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSPPRHBDuitNowUserIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowUserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSPPRHBDuitNowUserIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.AcSPPRHBDuitNowUserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcSPPRHBDuitNowStore.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcSPPRHBDuitNowStore.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcSPPRHBDuitNowStore.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcSPPRHBDuitNowStore.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStampNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStampNull()
            Me(Me.tableAcSPPRHBDuitNowStore.StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationDescNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.AcLocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationDescNull()
            Me(Me.tableAcSPPRHBDuitNowStore.AcLocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRIRERELClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRIRERELClientIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRIRERELClientSecretNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientSecretColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRIRERELClientSecretNull()
            Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELClientSecretColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRIRERELRoleIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.BRIRERELRoleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRIRERELRoleIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.BRIRERELRoleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowMerchantIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowMerchantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowMerchantIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowMerchantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowOutletIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowOutletIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowOutletNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowOutletNameNull()
            Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowOutletNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowManagerIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowManagerIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRHBDuitNowManagerNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRHBDuitNowManagerNameNull()
            Me(Me.tableAcSPPRHBDuitNowStore.RHBDuitNowManagerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsValidBRIRERELClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAcSPPRHBDuitNowStore.IsValidBRIRERELClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsValidBRIRERELClientIDNull()
            Me(Me.tableAcSPPRHBDuitNowStore.IsValidBRIRERELClientIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcSPPRHBDuitNowStoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcSPPRHBDuitNowStoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcSPPRHBDuitNowStoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcSPPRHBDuitNowStoreRow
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

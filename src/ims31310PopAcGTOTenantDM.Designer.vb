'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims31310PopAcGTOTenantDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims31310PopAcGTOTenantDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcGTOTenant As Acvw_popAcGTOTenantDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcGTOTenant")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcGTOTenantDataTable(ds.Tables("Acvw_popAcGTOTenant")))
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
    Public ReadOnly Property Acvw_popAcGTOTenant() As Acvw_popAcGTOTenantDataTable
        Get
            Return Me.tableAcvw_popAcGTOTenant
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
        Dim cln As ims31310PopAcGTOTenantDM = CType(MyBase.Clone,ims31310PopAcGTOTenantDM)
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
            If (Not (ds.Tables("Acvw_popAcGTOTenant")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcGTOTenantDataTable(ds.Tables("Acvw_popAcGTOTenant")))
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
        Me.tableAcvw_popAcGTOTenant = CType(MyBase.Tables("Acvw_popAcGTOTenant"),Acvw_popAcGTOTenantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcGTOTenant) Is Nothing) Then
                Me.tableAcvw_popAcGTOTenant.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims31310PopAcGTOTenantDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcGTOTenant = New Acvw_popAcGTOTenantDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcGTOTenant)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcGTOTenant() As Boolean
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
        Dim ds As ims31310PopAcGTOTenantDM = New ims31310PopAcGTOTenantDM()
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
    Public Delegate Sub Acvw_popAcGTOTenantRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcGTOTenantRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Acvw_popAcGTOTenantDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcGTOTenantRow)
        
        Private columnAcGTOTenantID As Global.System.Data.DataColumn
        
        Private columnAcGTOTenantName As Global.System.Data.DataColumn
        
        Private columnAcGTOTenantName2 As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnTenantLogo As Global.System.Data.DataColumn
        
        Private columnTenantContactPerson As Global.System.Data.DataColumn
        
        Private columnTenantContactMobileNo As Global.System.Data.DataColumn
        
        Private columnTenantContactPhone1 As Global.System.Data.DataColumn
        
        Private columnTenantContactPhone2 As Global.System.Data.DataColumn
        
        Private columnTenantContactFaxNo As Global.System.Data.DataColumn
        
        Private columnTenantContactEmail As Global.System.Data.DataColumn
        
        Private columnBusinessDescription As Global.System.Data.DataColumn
        
        Private columnStoreLotNo As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreDirectionID As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreFloorID As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreCategoryID As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreSubCategoryID As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreZoneID As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnIsManualSubmitSales As Global.System.Data.DataColumn
        
        Private columnIsTrackSalesSubmission As Global.System.Data.DataColumn
        
        Private columnSalesTrackEffectiveDate As Global.System.Data.DataColumn
        
        Private columnSalesTrackEndDate As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreSubCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreDirectionDesc As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreFloorDesc As Global.System.Data.DataColumn
        
        Private columnFloorSequence As Global.System.Data.DataColumn
        
        Private columnAcGTOStoreZoneDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcGTOTenant"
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
        Public ReadOnly Property AcGTOTenantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOTenantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOTenantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOTenantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOTenantName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOTenantName2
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
        Public ReadOnly Property TenantLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenantContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantContactPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenantContactMobileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantContactMobileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenantContactPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantContactPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenantContactPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantContactPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenantContactFaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantContactFaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TenantContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantContactEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BusinessDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StoreLotNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreLotNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreDirectionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreDirectionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreFloorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreFloorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreSubCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreSubCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreZoneIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreZoneID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsManualSubmitSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsManualSubmitSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsTrackSalesSubmissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsTrackSalesSubmission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTrackEffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTrackEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTrackEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTrackEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreCategoryDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreSubCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreSubCategoryDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreDirectionDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreDirectionDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreFloorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreFloorDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FloorSequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFloorSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGTOStoreZoneDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGTOStoreZoneDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcGTOTenantRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcGTOTenantRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcGTOTenantRowChanging As Acvw_popAcGTOTenantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcGTOTenantRowChanged As Acvw_popAcGTOTenantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcGTOTenantRowDeleting As Acvw_popAcGTOTenantRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcGTOTenantRowDeleted As Acvw_popAcGTOTenantRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcGTOTenantRow(ByVal row As Acvw_popAcGTOTenantRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcGTOTenantRow( _
                    ByVal AcGTOTenantID As String,  _
                    ByVal AcGTOTenantName As String,  _
                    ByVal AcGTOTenantName2 As String,  _
                    ByVal IsActive As String,  _
                    ByVal TenantLogo() As Byte,  _
                    ByVal TenantContactPerson As String,  _
                    ByVal TenantContactMobileNo As String,  _
                    ByVal TenantContactPhone1 As String,  _
                    ByVal TenantContactPhone2 As String,  _
                    ByVal TenantContactFaxNo As String,  _
                    ByVal TenantContactEmail As String,  _
                    ByVal BusinessDescription As String,  _
                    ByVal StoreLotNo As String,  _
                    ByVal AcGTOStoreDirectionID As String,  _
                    ByVal AcGTOStoreFloorID As String,  _
                    ByVal AcGTOStoreCategoryID As String,  _
                    ByVal AcGTOStoreSubCategoryID As String,  _
                    ByVal AcGTOStoreZoneID As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal IsManualSubmitSales As String,  _
                    ByVal IsTrackSalesSubmission As String,  _
                    ByVal SalesTrackEffectiveDate As Date,  _
                    ByVal SalesTrackEndDate As Date,  _
                    ByVal AcGTOStoreCategoryDesc As String,  _
                    ByVal AcGTOStoreSubCategoryDesc As String,  _
                    ByVal AcGTOStoreDirectionDesc As String,  _
                    ByVal AcGTOStoreFloorDesc As String,  _
                    ByVal FloorSequence As Integer,  _
                    ByVal AcGTOStoreZoneDesc As String) As Acvw_popAcGTOTenantRow
            Dim rowAcvw_popAcGTOTenantRow As Acvw_popAcGTOTenantRow = CType(Me.NewRow,Acvw_popAcGTOTenantRow)
            Dim columnValuesArray() As Object = New Object() {AcGTOTenantID, AcGTOTenantName, AcGTOTenantName2, IsActive, TenantLogo, TenantContactPerson, TenantContactMobileNo, TenantContactPhone1, TenantContactPhone2, TenantContactFaxNo, TenantContactEmail, BusinessDescription, StoreLotNo, AcGTOStoreDirectionID, AcGTOStoreFloorID, AcGTOStoreCategoryID, AcGTOStoreSubCategoryID, AcGTOStoreZoneID, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, IsManualSubmitSales, IsTrackSalesSubmission, SalesTrackEffectiveDate, SalesTrackEndDate, AcGTOStoreCategoryDesc, AcGTOStoreSubCategoryDesc, AcGTOStoreDirectionDesc, AcGTOStoreFloorDesc, FloorSequence, AcGTOStoreZoneDesc}
            rowAcvw_popAcGTOTenantRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcGTOTenantRow)
            Return rowAcvw_popAcGTOTenantRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGTOTenantID(ByVal AcGTOTenantID As String) As Acvw_popAcGTOTenantRow
            Return CType(Me.Rows.Find(New Object() {AcGTOTenantID}),Acvw_popAcGTOTenantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcGTOTenantDataTable = CType(MyBase.Clone,Acvw_popAcGTOTenantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcGTOTenantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGTOTenantID = MyBase.Columns("AcGTOTenantID")
            Me.columnAcGTOTenantName = MyBase.Columns("AcGTOTenantName")
            Me.columnAcGTOTenantName2 = MyBase.Columns("AcGTOTenantName2")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnTenantLogo = MyBase.Columns("TenantLogo")
            Me.columnTenantContactPerson = MyBase.Columns("TenantContactPerson")
            Me.columnTenantContactMobileNo = MyBase.Columns("TenantContactMobileNo")
            Me.columnTenantContactPhone1 = MyBase.Columns("TenantContactPhone1")
            Me.columnTenantContactPhone2 = MyBase.Columns("TenantContactPhone2")
            Me.columnTenantContactFaxNo = MyBase.Columns("TenantContactFaxNo")
            Me.columnTenantContactEmail = MyBase.Columns("TenantContactEmail")
            Me.columnBusinessDescription = MyBase.Columns("BusinessDescription")
            Me.columnStoreLotNo = MyBase.Columns("StoreLotNo")
            Me.columnAcGTOStoreDirectionID = MyBase.Columns("AcGTOStoreDirectionID")
            Me.columnAcGTOStoreFloorID = MyBase.Columns("AcGTOStoreFloorID")
            Me.columnAcGTOStoreCategoryID = MyBase.Columns("AcGTOStoreCategoryID")
            Me.columnAcGTOStoreSubCategoryID = MyBase.Columns("AcGTOStoreSubCategoryID")
            Me.columnAcGTOStoreZoneID = MyBase.Columns("AcGTOStoreZoneID")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnIsManualSubmitSales = MyBase.Columns("IsManualSubmitSales")
            Me.columnIsTrackSalesSubmission = MyBase.Columns("IsTrackSalesSubmission")
            Me.columnSalesTrackEffectiveDate = MyBase.Columns("SalesTrackEffectiveDate")
            Me.columnSalesTrackEndDate = MyBase.Columns("SalesTrackEndDate")
            Me.columnAcGTOStoreCategoryDesc = MyBase.Columns("AcGTOStoreCategoryDesc")
            Me.columnAcGTOStoreSubCategoryDesc = MyBase.Columns("AcGTOStoreSubCategoryDesc")
            Me.columnAcGTOStoreDirectionDesc = MyBase.Columns("AcGTOStoreDirectionDesc")
            Me.columnAcGTOStoreFloorDesc = MyBase.Columns("AcGTOStoreFloorDesc")
            Me.columnFloorSequence = MyBase.Columns("FloorSequence")
            Me.columnAcGTOStoreZoneDesc = MyBase.Columns("AcGTOStoreZoneDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGTOTenantID = New Global.System.Data.DataColumn("AcGTOTenantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOTenantID)
            Me.columnAcGTOTenantName = New Global.System.Data.DataColumn("AcGTOTenantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOTenantName)
            Me.columnAcGTOTenantName2 = New Global.System.Data.DataColumn("AcGTOTenantName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOTenantName2)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnTenantLogo = New Global.System.Data.DataColumn("TenantLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantLogo)
            Me.columnTenantContactPerson = New Global.System.Data.DataColumn("TenantContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantContactPerson)
            Me.columnTenantContactMobileNo = New Global.System.Data.DataColumn("TenantContactMobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantContactMobileNo)
            Me.columnTenantContactPhone1 = New Global.System.Data.DataColumn("TenantContactPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantContactPhone1)
            Me.columnTenantContactPhone2 = New Global.System.Data.DataColumn("TenantContactPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantContactPhone2)
            Me.columnTenantContactFaxNo = New Global.System.Data.DataColumn("TenantContactFaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantContactFaxNo)
            Me.columnTenantContactEmail = New Global.System.Data.DataColumn("TenantContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenantContactEmail)
            Me.columnBusinessDescription = New Global.System.Data.DataColumn("BusinessDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessDescription)
            Me.columnStoreLotNo = New Global.System.Data.DataColumn("StoreLotNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreLotNo)
            Me.columnAcGTOStoreDirectionID = New Global.System.Data.DataColumn("AcGTOStoreDirectionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreDirectionID)
            Me.columnAcGTOStoreFloorID = New Global.System.Data.DataColumn("AcGTOStoreFloorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreFloorID)
            Me.columnAcGTOStoreCategoryID = New Global.System.Data.DataColumn("AcGTOStoreCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreCategoryID)
            Me.columnAcGTOStoreSubCategoryID = New Global.System.Data.DataColumn("AcGTOStoreSubCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreSubCategoryID)
            Me.columnAcGTOStoreZoneID = New Global.System.Data.DataColumn("AcGTOStoreZoneID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreZoneID)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnIsManualSubmitSales = New Global.System.Data.DataColumn("IsManualSubmitSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsManualSubmitSales)
            Me.columnIsTrackSalesSubmission = New Global.System.Data.DataColumn("IsTrackSalesSubmission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTrackSalesSubmission)
            Me.columnSalesTrackEffectiveDate = New Global.System.Data.DataColumn("SalesTrackEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTrackEffectiveDate)
            Me.columnSalesTrackEndDate = New Global.System.Data.DataColumn("SalesTrackEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTrackEndDate)
            Me.columnAcGTOStoreCategoryDesc = New Global.System.Data.DataColumn("AcGTOStoreCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreCategoryDesc)
            Me.columnAcGTOStoreSubCategoryDesc = New Global.System.Data.DataColumn("AcGTOStoreSubCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreSubCategoryDesc)
            Me.columnAcGTOStoreDirectionDesc = New Global.System.Data.DataColumn("AcGTOStoreDirectionDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreDirectionDesc)
            Me.columnAcGTOStoreFloorDesc = New Global.System.Data.DataColumn("AcGTOStoreFloorDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreFloorDesc)
            Me.columnFloorSequence = New Global.System.Data.DataColumn("FloorSequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloorSequence)
            Me.columnAcGTOStoreZoneDesc = New Global.System.Data.DataColumn("AcGTOStoreZoneDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGTOStoreZoneDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcGTOTenant", New Global.System.Data.DataColumn() {Me.columnAcGTOTenantID}, true))
            Me.columnAcGTOTenantID.AllowDBNull = false
            Me.columnAcGTOTenantID.Unique = true
            Me.columnAcGTOTenantID.MaxLength = 20
            Me.columnAcGTOTenantName.AllowDBNull = false
            Me.columnAcGTOTenantName.MaxLength = 100
            Me.columnAcGTOTenantName2.MaxLength = 100
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            Me.columnTenantContactPerson.MaxLength = 100
            Me.columnTenantContactMobileNo.MaxLength = 100
            Me.columnTenantContactPhone1.MaxLength = 100
            Me.columnTenantContactPhone2.MaxLength = 100
            Me.columnTenantContactFaxNo.MaxLength = 100
            Me.columnTenantContactEmail.MaxLength = 100
            Me.columnStoreLotNo.MaxLength = 100
            Me.columnAcGTOStoreDirectionID.AllowDBNull = false
            Me.columnAcGTOStoreDirectionID.MaxLength = 20
            Me.columnAcGTOStoreFloorID.AllowDBNull = false
            Me.columnAcGTOStoreFloorID.MaxLength = 20
            Me.columnAcGTOStoreCategoryID.AllowDBNull = false
            Me.columnAcGTOStoreCategoryID.MaxLength = 20
            Me.columnAcGTOStoreSubCategoryID.AllowDBNull = false
            Me.columnAcGTOStoreSubCategoryID.MaxLength = 20
            Me.columnAcGTOStoreZoneID.AllowDBNull = false
            Me.columnAcGTOStoreZoneID.MaxLength = 20
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnIsManualSubmitSales.AllowDBNull = false
            Me.columnIsManualSubmitSales.MaxLength = 1
            Me.columnIsTrackSalesSubmission.AllowDBNull = false
            Me.columnIsTrackSalesSubmission.MaxLength = 1
            Me.columnSalesTrackEffectiveDate.AllowDBNull = false
            Me.columnSalesTrackEndDate.AllowDBNull = false
            Me.columnAcGTOStoreCategoryDesc.AllowDBNull = false
            Me.columnAcGTOStoreCategoryDesc.MaxLength = 100
            Me.columnAcGTOStoreSubCategoryDesc.AllowDBNull = false
            Me.columnAcGTOStoreSubCategoryDesc.MaxLength = 100
            Me.columnAcGTOStoreDirectionDesc.AllowDBNull = false
            Me.columnAcGTOStoreDirectionDesc.MaxLength = 100
            Me.columnAcGTOStoreFloorDesc.AllowDBNull = false
            Me.columnAcGTOStoreFloorDesc.MaxLength = 100
            Me.columnFloorSequence.AllowDBNull = false
            Me.columnAcGTOStoreZoneDesc.AllowDBNull = false
            Me.columnAcGTOStoreZoneDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcGTOTenantRow() As Acvw_popAcGTOTenantRow
            Return CType(Me.NewRow,Acvw_popAcGTOTenantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcGTOTenantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcGTOTenantRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcGTOTenantRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcGTOTenantRowChanged(Me, New Acvw_popAcGTOTenantRowChangeEvent(CType(e.Row,Acvw_popAcGTOTenantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcGTOTenantRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcGTOTenantRowChanging(Me, New Acvw_popAcGTOTenantRowChangeEvent(CType(e.Row,Acvw_popAcGTOTenantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcGTOTenantRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcGTOTenantRowDeleted(Me, New Acvw_popAcGTOTenantRowChangeEvent(CType(e.Row,Acvw_popAcGTOTenantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcGTOTenantRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcGTOTenantRowDeleting(Me, New Acvw_popAcGTOTenantRowChangeEvent(CType(e.Row,Acvw_popAcGTOTenantRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcGTOTenantRow(ByVal row As Acvw_popAcGTOTenantRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims31310PopAcGTOTenantDM = New ims31310PopAcGTOTenantDM()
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
            attribute2.FixedValue = "Acvw_popAcGTOTenantDataTable"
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
    Public Class Acvw_popAcGTOTenantRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcGTOTenant As Acvw_popAcGTOTenantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcGTOTenant = CType(Me.Table,Acvw_popAcGTOTenantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOTenantID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOTenantIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOTenantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOTenantName() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOTenantNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOTenantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOTenantName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOTenantName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGTOTenantName2' in table 'Acvw_popAcGTOTenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOTenantName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TenantLogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.TenantLogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenantLogo' in table 'Acvw_popAcGTOTenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.TenantLogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TenantContactPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.TenantContactPersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenantContactPerson' in table 'Acvw_popAcGTOTenant' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.TenantContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TenantContactMobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.TenantContactMobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenantContactMobileNo' in table 'Acvw_popAcGTOTenant' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.TenantContactMobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TenantContactPhone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.TenantContactPhone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenantContactPhone1' in table 'Acvw_popAcGTOTenant' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.TenantContactPhone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TenantContactPhone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.TenantContactPhone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenantContactPhone2' in table 'Acvw_popAcGTOTenant' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.TenantContactPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TenantContactFaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.TenantContactFaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenantContactFaxNo' in table 'Acvw_popAcGTOTenant' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.TenantContactFaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TenantContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.TenantContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenantContactEmail' in table 'Acvw_popAcGTOTenant' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.TenantContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.BusinessDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessDescription' in table 'Acvw_popAcGTOTenant' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.BusinessDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StoreLotNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.StoreLotNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreLotNo' in table 'Acvw_popAcGTOTenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.StoreLotNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreDirectionID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreDirectionIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreDirectionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreFloorID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreFloorIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreFloorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreCategoryID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreCategoryIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreSubCategoryID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreSubCategoryIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreSubCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreZoneID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreZoneIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreZoneIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'Acvw_popAcGTOTenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'Acvw_popAcGTOTenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'Acvw_popAcGTOTenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'Acvw_popAcGTOTenant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsManualSubmitSales() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.IsManualSubmitSalesColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.IsManualSubmitSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsTrackSalesSubmission() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.IsTrackSalesSubmissionColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.IsTrackSalesSubmissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTrackEffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.SalesTrackEffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.SalesTrackEffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTrackEndDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.SalesTrackEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.SalesTrackEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreCategoryDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreCategoryDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreSubCategoryDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreSubCategoryDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreSubCategoryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreDirectionDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreDirectionDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreDirectionDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreFloorDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreFloorDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreFloorDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloorSequence() As Integer
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.FloorSequenceColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.FloorSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGTOStoreZoneDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreZoneDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcGTOTenant.AcGTOStoreZoneDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGTOTenantName2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.AcGTOTenantName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGTOTenantName2Null()
            Me(Me.tableAcvw_popAcGTOTenant.AcGTOTenantName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenantLogoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.TenantLogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenantLogoNull()
            Me(Me.tableAcvw_popAcGTOTenant.TenantLogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenantContactPersonNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.TenantContactPersonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenantContactPersonNull()
            Me(Me.tableAcvw_popAcGTOTenant.TenantContactPersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenantContactMobileNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.TenantContactMobileNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenantContactMobileNoNull()
            Me(Me.tableAcvw_popAcGTOTenant.TenantContactMobileNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenantContactPhone1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.TenantContactPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenantContactPhone1Null()
            Me(Me.tableAcvw_popAcGTOTenant.TenantContactPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenantContactPhone2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.TenantContactPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenantContactPhone2Null()
            Me(Me.tableAcvw_popAcGTOTenant.TenantContactPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenantContactFaxNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.TenantContactFaxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenantContactFaxNoNull()
            Me(Me.tableAcvw_popAcGTOTenant.TenantContactFaxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTenantContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.TenantContactEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTenantContactEmailNull()
            Me(Me.tableAcvw_popAcGTOTenant.TenantContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBusinessDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.BusinessDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBusinessDescriptionNull()
            Me(Me.tableAcvw_popAcGTOTenant.BusinessDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStoreLotNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.StoreLotNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStoreLotNoNull()
            Me(Me.tableAcvw_popAcGTOTenant.StoreLotNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.ExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcGTOTenant.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcvw_popAcGTOTenant.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcGTOTenantRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcGTOTenantRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcGTOTenantRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcGTOTenantRow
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

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22020AcGSTFillingMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims22020AcGSTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcGSTFillingM As AcGSTFillingMDataTable
    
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
            If (Not (ds.Tables("AcGSTFillingM")) Is Nothing) Then
                MyBase.Tables.Add(New AcGSTFillingMDataTable(ds.Tables("AcGSTFillingM")))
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
    Public ReadOnly Property AcGSTFillingM() As AcGSTFillingMDataTable
        Get
            Return Me.tableAcGSTFillingM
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
        Dim cln As ims22020AcGSTFillingMDM = CType(MyBase.Clone,ims22020AcGSTFillingMDM)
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
            If (Not (ds.Tables("AcGSTFillingM")) Is Nothing) Then
                MyBase.Tables.Add(New AcGSTFillingMDataTable(ds.Tables("AcGSTFillingM")))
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
        Me.tableAcGSTFillingM = CType(MyBase.Tables("AcGSTFillingM"),AcGSTFillingMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcGSTFillingM) Is Nothing) Then
                Me.tableAcGSTFillingM.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22020AcGSTFillingMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcGSTFillingM = New AcGSTFillingMDataTable()
        MyBase.Tables.Add(Me.tableAcGSTFillingM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcGSTFillingM() As Boolean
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
        Dim ds As ims22020AcGSTFillingMDM = New ims22020AcGSTFillingMDM()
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
    Public Delegate Sub AcGSTFillingMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcGSTFillingMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcGSTFillingMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcGSTFillingMRow)
        
        Private columnAcGSTFillingMID As Global.System.Data.DataColumn
        
        Private columnAcGSTFillingMDesc As Global.System.Data.DataColumn
        
        Private columnAcGSTFillingProfileID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsSubmit As Global.System.Data.DataColumn
        
        Private columnIsRevisedCopy As Global.System.Data.DataColumn
        
        Private columnTaxGstRegistrationNo As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnTaxableDateFrom As Global.System.Data.DataColumn
        
        Private columnTaxableDateTo As Global.System.Data.DataColumn
        
        Private columnReturnAndPaymentDueDate As Global.System.Data.DataColumn
        
        Private columnGST03_05a As Global.System.Data.DataColumn
        
        Private columnGST03_05b As Global.System.Data.DataColumn
        
        Private columnGST03_06a As Global.System.Data.DataColumn
        
        Private columnGST03_06b As Global.System.Data.DataColumn
        
        Private columnGST03_07 As Global.System.Data.DataColumn
        
        Private columnGST03_08 As Global.System.Data.DataColumn
        
        Private columnGST03_10 As Global.System.Data.DataColumn
        
        Private columnGST03_11 As Global.System.Data.DataColumn
        
        Private columnGST03_12 As Global.System.Data.DataColumn
        
        Private columnGST03_13 As Global.System.Data.DataColumn
        
        Private columnGST03_14 As Global.System.Data.DataColumn
        
        Private columnGST03_15 As Global.System.Data.DataColumn
        
        Private columnGST03_16 As Global.System.Data.DataColumn
        
        Private columnGST03_17 As Global.System.Data.DataColumn
        
        Private columnGST03_18 As Global.System.Data.DataColumn
        
        Private columnMSIC01Code As Global.System.Data.DataColumn
        
        Private columnMSIC02Code As Global.System.Data.DataColumn
        
        Private columnMSIC03Code As Global.System.Data.DataColumn
        
        Private columnMSIC04Code As Global.System.Data.DataColumn
        
        Private columnMSIC05Code As Global.System.Data.DataColumn
        
        Private columnMSIC01Value As Global.System.Data.DataColumn
        
        Private columnMSIC02Value As Global.System.Data.DataColumn
        
        Private columnMSIC03Value As Global.System.Data.DataColumn
        
        Private columnMSIC04Value As Global.System.Data.DataColumn
        
        Private columnMSIC05Value As Global.System.Data.DataColumn
        
        Private columnMSICOtherValue As Global.System.Data.DataColumn
        
        Private columnMSIC01Percent As Global.System.Data.DataColumn
        
        Private columnMISC02Percent As Global.System.Data.DataColumn
        
        Private columnMISC03Percent As Global.System.Data.DataColumn
        
        Private columnMISC04Percent As Global.System.Data.DataColumn
        
        Private columnMISC05Percent As Global.System.Data.DataColumn
        
        Private columnMSICOtherPercent As Global.System.Data.DataColumn
        
        Private columnIsCarryForwardRefund As Global.System.Data.DataColumn
        
        Private columnAuthorizedPersonName As Global.System.Data.DataColumn
        
        Private columnIdentityNew As Global.System.Data.DataColumn
        
        Private columnIdentityOld As Global.System.Data.DataColumn
        
        Private columnIdentityPassport As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columnDeclarationDate As Global.System.Data.DataColumn
        
        Private columnReceiveDate As Global.System.Data.DataColumn
        
        Private columnPostmarkDate As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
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
        
        Private columnAcGSTFillingProfileDesc As Global.System.Data.DataColumn
        
        Private columnFillingDateFrom As Global.System.Data.DataColumn
        
        Private columnFillingDateTo As Global.System.Data.DataColumn
        
        Private columnFillingStatus As Global.System.Data.DataColumn
        
        Private columnAcJournalEntryMID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcGSTFillingM"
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
        Public ReadOnly Property AcGSTFillingMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGSTFillingMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGSTFillingMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGSTFillingMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcGSTFillingProfileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGSTFillingProfileID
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
        Public ReadOnly Property TaxGstRegistrationNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxGstRegistrationNo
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_05aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_05a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_05bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_05b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_06aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_06a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_06bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_06b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GST03_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGST03_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC01CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC01Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC02CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC02Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC03CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC03Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC04CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC04Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC05CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC05Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC01ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC01Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC02ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC02Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC03ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC03Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC04ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC04Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC05ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC05Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSICOtherValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSICOtherValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSIC01PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIC01Percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MISC02PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISC02Percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MISC03PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISC03Percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MISC04PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISC04Percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MISC05PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISC05Percent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MSICOtherPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSICOtherPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCarryForwardRefundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCarryForwardRefund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuthorizedPersonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthorizedPersonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdentityNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentityNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdentityOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentityOld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdentityPassportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentityPassport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclarationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostmarkDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostmarkDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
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
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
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
        Public ReadOnly Property AcGSTFillingProfileDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGSTFillingProfileDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FillingDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingDateFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FillingDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingDateTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FillingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcJournalEntryMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcJournalEntryMID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGSTFillingMRow
            Get
                Return CType(Me.Rows(index),AcGSTFillingMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGSTFillingMRowChanging As AcGSTFillingMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGSTFillingMRowChanged As AcGSTFillingMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGSTFillingMRowDeleting As AcGSTFillingMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcGSTFillingMRowDeleted As AcGSTFillingMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcGSTFillingMRow(ByVal row As AcGSTFillingMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcGSTFillingMRow( _
                    ByVal AcGSTFillingMID As String,  _
                    ByVal AcGSTFillingMDesc As String,  _
                    ByVal AcGSTFillingProfileID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal IsSubmit As String,  _
                    ByVal IsRevisedCopy As String,  _
                    ByVal TaxGstRegistrationNo As String,  _
                    ByVal CompanyName As String,  _
                    ByVal TaxableDateFrom As Date,  _
                    ByVal TaxableDateTo As Date,  _
                    ByVal ReturnAndPaymentDueDate As Date,  _
                    ByVal GST03_05a As Decimal,  _
                    ByVal GST03_05b As Decimal,  _
                    ByVal GST03_06a As Decimal,  _
                    ByVal GST03_06b As Decimal,  _
                    ByVal GST03_07 As Decimal,  _
                    ByVal GST03_08 As Decimal,  _
                    ByVal GST03_10 As Decimal,  _
                    ByVal GST03_11 As Decimal,  _
                    ByVal GST03_12 As Decimal,  _
                    ByVal GST03_13 As Decimal,  _
                    ByVal GST03_14 As Decimal,  _
                    ByVal GST03_15 As Decimal,  _
                    ByVal GST03_16 As Decimal,  _
                    ByVal GST03_17 As Decimal,  _
                    ByVal GST03_18 As Decimal,  _
                    ByVal MSIC01Code As String,  _
                    ByVal MSIC02Code As String,  _
                    ByVal MSIC03Code As String,  _
                    ByVal MSIC04Code As String,  _
                    ByVal MSIC05Code As String,  _
                    ByVal MSIC01Value As Decimal,  _
                    ByVal MSIC02Value As Decimal,  _
                    ByVal MSIC03Value As Decimal,  _
                    ByVal MSIC04Value As Decimal,  _
                    ByVal MSIC05Value As Decimal,  _
                    ByVal MSICOtherValue As Decimal,  _
                    ByVal MSIC01Percent As Decimal,  _
                    ByVal MISC02Percent As Decimal,  _
                    ByVal MISC03Percent As Decimal,  _
                    ByVal MISC04Percent As Decimal,  _
                    ByVal MISC05Percent As Decimal,  _
                    ByVal MSICOtherPercent As Decimal,  _
                    ByVal IsCarryForwardRefund As String,  _
                    ByVal AuthorizedPersonName As String,  _
                    ByVal IdentityNew As String,  _
                    ByVal IdentityOld As String,  _
                    ByVal IdentityPassport As String,  _
                    ByVal Nationality As String,  _
                    ByVal DeclarationDate As Date,  _
                    ByVal ReceiveDate As Date,  _
                    ByVal PostmarkDate As Date,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcGSTFillingProfileDesc As String,  _
                    ByVal FillingDateFrom As Date,  _
                    ByVal FillingDateTo As Date,  _
                    ByVal FillingStatus As String,  _
                    ByVal AcJournalEntryMID As String) As AcGSTFillingMRow
            Dim rowAcGSTFillingMRow As AcGSTFillingMRow = CType(Me.NewRow,AcGSTFillingMRow)
            Dim columnValuesArray() As Object = New Object() {AcGSTFillingMID, AcGSTFillingMDesc, AcGSTFillingProfileID, AcCompanyID, IsSubmit, IsRevisedCopy, TaxGstRegistrationNo, CompanyName, TaxableDateFrom, TaxableDateTo, ReturnAndPaymentDueDate, GST03_05a, GST03_05b, GST03_06a, GST03_06b, GST03_07, GST03_08, GST03_10, GST03_11, GST03_12, GST03_13, GST03_14, GST03_15, GST03_16, GST03_17, GST03_18, MSIC01Code, MSIC02Code, MSIC03Code, MSIC04Code, MSIC05Code, MSIC01Value, MSIC02Value, MSIC03Value, MSIC04Value, MSIC05Value, MSICOtherValue, MSIC01Percent, MISC02Percent, MISC03Percent, MISC04Percent, MISC05Percent, MSICOtherPercent, IsCarryForwardRefund, AuthorizedPersonName, IdentityNew, IdentityOld, IdentityPassport, Nationality, DeclarationDate, ReceiveDate, PostmarkDate, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcGSTFillingProfileDesc, FillingDateFrom, FillingDateTo, FillingStatus, AcJournalEntryMID}
            rowAcGSTFillingMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGSTFillingMRow)
            Return rowAcGSTFillingMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcGSTFillingMID(ByVal AcGSTFillingMID As String) As AcGSTFillingMRow
            Return CType(Me.Rows.Find(New Object() {AcGSTFillingMID}),AcGSTFillingMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGSTFillingMDataTable = CType(MyBase.Clone,AcGSTFillingMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGSTFillingMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGSTFillingMID = MyBase.Columns("AcGSTFillingMID")
            Me.columnAcGSTFillingMDesc = MyBase.Columns("AcGSTFillingMDesc")
            Me.columnAcGSTFillingProfileID = MyBase.Columns("AcGSTFillingProfileID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnIsSubmit = MyBase.Columns("IsSubmit")
            Me.columnIsRevisedCopy = MyBase.Columns("IsRevisedCopy")
            Me.columnTaxGstRegistrationNo = MyBase.Columns("TaxGstRegistrationNo")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnTaxableDateFrom = MyBase.Columns("TaxableDateFrom")
            Me.columnTaxableDateTo = MyBase.Columns("TaxableDateTo")
            Me.columnReturnAndPaymentDueDate = MyBase.Columns("ReturnAndPaymentDueDate")
            Me.columnGST03_05a = MyBase.Columns("GST03_05a")
            Me.columnGST03_05b = MyBase.Columns("GST03_05b")
            Me.columnGST03_06a = MyBase.Columns("GST03_06a")
            Me.columnGST03_06b = MyBase.Columns("GST03_06b")
            Me.columnGST03_07 = MyBase.Columns("GST03_07")
            Me.columnGST03_08 = MyBase.Columns("GST03_08")
            Me.columnGST03_10 = MyBase.Columns("GST03_10")
            Me.columnGST03_11 = MyBase.Columns("GST03_11")
            Me.columnGST03_12 = MyBase.Columns("GST03_12")
            Me.columnGST03_13 = MyBase.Columns("GST03_13")
            Me.columnGST03_14 = MyBase.Columns("GST03_14")
            Me.columnGST03_15 = MyBase.Columns("GST03_15")
            Me.columnGST03_16 = MyBase.Columns("GST03_16")
            Me.columnGST03_17 = MyBase.Columns("GST03_17")
            Me.columnGST03_18 = MyBase.Columns("GST03_18")
            Me.columnMSIC01Code = MyBase.Columns("MSIC01Code")
            Me.columnMSIC02Code = MyBase.Columns("MSIC02Code")
            Me.columnMSIC03Code = MyBase.Columns("MSIC03Code")
            Me.columnMSIC04Code = MyBase.Columns("MSIC04Code")
            Me.columnMSIC05Code = MyBase.Columns("MSIC05Code")
            Me.columnMSIC01Value = MyBase.Columns("MSIC01Value")
            Me.columnMSIC02Value = MyBase.Columns("MSIC02Value")
            Me.columnMSIC03Value = MyBase.Columns("MSIC03Value")
            Me.columnMSIC04Value = MyBase.Columns("MSIC04Value")
            Me.columnMSIC05Value = MyBase.Columns("MSIC05Value")
            Me.columnMSICOtherValue = MyBase.Columns("MSICOtherValue")
            Me.columnMSIC01Percent = MyBase.Columns("MSIC01Percent")
            Me.columnMISC02Percent = MyBase.Columns("MISC02Percent")
            Me.columnMISC03Percent = MyBase.Columns("MISC03Percent")
            Me.columnMISC04Percent = MyBase.Columns("MISC04Percent")
            Me.columnMISC05Percent = MyBase.Columns("MISC05Percent")
            Me.columnMSICOtherPercent = MyBase.Columns("MSICOtherPercent")
            Me.columnIsCarryForwardRefund = MyBase.Columns("IsCarryForwardRefund")
            Me.columnAuthorizedPersonName = MyBase.Columns("AuthorizedPersonName")
            Me.columnIdentityNew = MyBase.Columns("IdentityNew")
            Me.columnIdentityOld = MyBase.Columns("IdentityOld")
            Me.columnIdentityPassport = MyBase.Columns("IdentityPassport")
            Me.columnNationality = MyBase.Columns("Nationality")
            Me.columnDeclarationDate = MyBase.Columns("DeclarationDate")
            Me.columnReceiveDate = MyBase.Columns("ReceiveDate")
            Me.columnPostmarkDate = MyBase.Columns("PostmarkDate")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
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
            Me.columnAcGSTFillingProfileDesc = MyBase.Columns("AcGSTFillingProfileDesc")
            Me.columnFillingDateFrom = MyBase.Columns("FillingDateFrom")
            Me.columnFillingDateTo = MyBase.Columns("FillingDateTo")
            Me.columnFillingStatus = MyBase.Columns("FillingStatus")
            Me.columnAcJournalEntryMID = MyBase.Columns("AcJournalEntryMID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGSTFillingMID = New Global.System.Data.DataColumn("AcGSTFillingMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingMID)
            Me.columnAcGSTFillingMDesc = New Global.System.Data.DataColumn("AcGSTFillingMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingMDesc)
            Me.columnAcGSTFillingProfileID = New Global.System.Data.DataColumn("AcGSTFillingProfileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingProfileID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsSubmit = New Global.System.Data.DataColumn("IsSubmit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSubmit)
            Me.columnIsRevisedCopy = New Global.System.Data.DataColumn("IsRevisedCopy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRevisedCopy)
            Me.columnTaxGstRegistrationNo = New Global.System.Data.DataColumn("TaxGstRegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxGstRegistrationNo)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnTaxableDateFrom = New Global.System.Data.DataColumn("TaxableDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableDateFrom)
            Me.columnTaxableDateTo = New Global.System.Data.DataColumn("TaxableDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableDateTo)
            Me.columnReturnAndPaymentDueDate = New Global.System.Data.DataColumn("ReturnAndPaymentDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnAndPaymentDueDate)
            Me.columnGST03_05a = New Global.System.Data.DataColumn("GST03_05a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_05a)
            Me.columnGST03_05b = New Global.System.Data.DataColumn("GST03_05b", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_05b)
            Me.columnGST03_06a = New Global.System.Data.DataColumn("GST03_06a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_06a)
            Me.columnGST03_06b = New Global.System.Data.DataColumn("GST03_06b", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_06b)
            Me.columnGST03_07 = New Global.System.Data.DataColumn("GST03_07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_07)
            Me.columnGST03_08 = New Global.System.Data.DataColumn("GST03_08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_08)
            Me.columnGST03_10 = New Global.System.Data.DataColumn("GST03_10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_10)
            Me.columnGST03_11 = New Global.System.Data.DataColumn("GST03_11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_11)
            Me.columnGST03_12 = New Global.System.Data.DataColumn("GST03_12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_12)
            Me.columnGST03_13 = New Global.System.Data.DataColumn("GST03_13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_13)
            Me.columnGST03_14 = New Global.System.Data.DataColumn("GST03_14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_14)
            Me.columnGST03_15 = New Global.System.Data.DataColumn("GST03_15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_15)
            Me.columnGST03_16 = New Global.System.Data.DataColumn("GST03_16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_16)
            Me.columnGST03_17 = New Global.System.Data.DataColumn("GST03_17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_17)
            Me.columnGST03_18 = New Global.System.Data.DataColumn("GST03_18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGST03_18)
            Me.columnMSIC01Code = New Global.System.Data.DataColumn("MSIC01Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC01Code)
            Me.columnMSIC02Code = New Global.System.Data.DataColumn("MSIC02Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC02Code)
            Me.columnMSIC03Code = New Global.System.Data.DataColumn("MSIC03Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC03Code)
            Me.columnMSIC04Code = New Global.System.Data.DataColumn("MSIC04Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC04Code)
            Me.columnMSIC05Code = New Global.System.Data.DataColumn("MSIC05Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC05Code)
            Me.columnMSIC01Value = New Global.System.Data.DataColumn("MSIC01Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC01Value)
            Me.columnMSIC02Value = New Global.System.Data.DataColumn("MSIC02Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC02Value)
            Me.columnMSIC03Value = New Global.System.Data.DataColumn("MSIC03Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC03Value)
            Me.columnMSIC04Value = New Global.System.Data.DataColumn("MSIC04Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC04Value)
            Me.columnMSIC05Value = New Global.System.Data.DataColumn("MSIC05Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC05Value)
            Me.columnMSICOtherValue = New Global.System.Data.DataColumn("MSICOtherValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSICOtherValue)
            Me.columnMSIC01Percent = New Global.System.Data.DataColumn("MSIC01Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIC01Percent)
            Me.columnMISC02Percent = New Global.System.Data.DataColumn("MISC02Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMISC02Percent)
            Me.columnMISC03Percent = New Global.System.Data.DataColumn("MISC03Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMISC03Percent)
            Me.columnMISC04Percent = New Global.System.Data.DataColumn("MISC04Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMISC04Percent)
            Me.columnMISC05Percent = New Global.System.Data.DataColumn("MISC05Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMISC05Percent)
            Me.columnMSICOtherPercent = New Global.System.Data.DataColumn("MSICOtherPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSICOtherPercent)
            Me.columnIsCarryForwardRefund = New Global.System.Data.DataColumn("IsCarryForwardRefund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCarryForwardRefund)
            Me.columnAuthorizedPersonName = New Global.System.Data.DataColumn("AuthorizedPersonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorizedPersonName)
            Me.columnIdentityNew = New Global.System.Data.DataColumn("IdentityNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityNew)
            Me.columnIdentityOld = New Global.System.Data.DataColumn("IdentityOld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityOld)
            Me.columnIdentityPassport = New Global.System.Data.DataColumn("IdentityPassport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentityPassport)
            Me.columnNationality = New Global.System.Data.DataColumn("Nationality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationality)
            Me.columnDeclarationDate = New Global.System.Data.DataColumn("DeclarationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationDate)
            Me.columnReceiveDate = New Global.System.Data.DataColumn("ReceiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiveDate)
            Me.columnPostmarkDate = New Global.System.Data.DataColumn("PostmarkDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostmarkDate)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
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
            Me.columnAcGSTFillingProfileDesc = New Global.System.Data.DataColumn("AcGSTFillingProfileDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGSTFillingProfileDesc)
            Me.columnFillingDateFrom = New Global.System.Data.DataColumn("FillingDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingDateFrom)
            Me.columnFillingDateTo = New Global.System.Data.DataColumn("FillingDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingDateTo)
            Me.columnFillingStatus = New Global.System.Data.DataColumn("FillingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingStatus)
            Me.columnAcJournalEntryMID = New Global.System.Data.DataColumn("AcJournalEntryMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcJournalEntryMID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcGSTFillingM", New Global.System.Data.DataColumn() {Me.columnAcGSTFillingMID}, true))
            Me.columnAcGSTFillingMID.AllowDBNull = false
            Me.columnAcGSTFillingMID.Unique = true
            Me.columnAcGSTFillingMID.Caption = "GST Filing Number"
            Me.columnAcGSTFillingMID.MaxLength = 20
            Me.columnAcGSTFillingMDesc.AllowDBNull = false
            Me.columnAcGSTFillingMDesc.Caption = "Description"
            Me.columnAcGSTFillingMDesc.MaxLength = 100
            Me.columnAcGSTFillingProfileID.AllowDBNull = false
            Me.columnAcGSTFillingProfileID.Caption = "Profile ID"
            Me.columnAcGSTFillingProfileID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsSubmit.AllowDBNull = false
            Me.columnIsSubmit.Caption = "COPY of"
            Me.columnIsSubmit.MaxLength = 1
            Me.columnIsRevisedCopy.AllowDBNull = false
            Me.columnIsRevisedCopy.Caption = "Is Revised Copy"
            Me.columnIsRevisedCopy.MaxLength = 1
            Me.columnTaxGstRegistrationNo.AllowDBNull = false
            Me.columnTaxGstRegistrationNo.Caption = "Gst Registration Number"
            Me.columnTaxGstRegistrationNo.MaxLength = 40
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.Caption = "Company Name"
            Me.columnCompanyName.MaxLength = 100
            Me.columnTaxableDateFrom.AllowDBNull = false
            Me.columnTaxableDateFrom.Caption = "Taxable Date From"
            Me.columnTaxableDateTo.AllowDBNull = false
            Me.columnTaxableDateTo.Caption = "Taxable Date To"
            Me.columnReturnAndPaymentDueDate.AllowDBNull = false
            Me.columnReturnAndPaymentDueDate.Caption = "Return And Payment Due Date"
            Me.columnGST03_05a.AllowDBNull = false
            Me.columnGST03_05b.AllowDBNull = false
            Me.columnGST03_06a.AllowDBNull = false
            Me.columnGST03_06b.AllowDBNull = false
            Me.columnGST03_07.AllowDBNull = false
            Me.columnGST03_08.AllowDBNull = false
            Me.columnGST03_10.AllowDBNull = false
            Me.columnGST03_11.AllowDBNull = false
            Me.columnGST03_12.AllowDBNull = false
            Me.columnGST03_13.AllowDBNull = false
            Me.columnGST03_14.AllowDBNull = false
            Me.columnGST03_15.AllowDBNull = false
            Me.columnGST03_16.AllowDBNull = false
            Me.columnGST03_17.AllowDBNull = false
            Me.columnGST03_18.AllowDBNull = false
            Me.columnMSIC01Code.AllowDBNull = false
            Me.columnMSIC01Code.Caption = "MSIC 01 Code"
            Me.columnMSIC01Code.MaxLength = 20
            Me.columnMSIC02Code.AllowDBNull = false
            Me.columnMSIC02Code.Caption = "MSIC 02 Code"
            Me.columnMSIC02Code.MaxLength = 20
            Me.columnMSIC03Code.AllowDBNull = false
            Me.columnMSIC03Code.Caption = "MSIC 03 Code"
            Me.columnMSIC03Code.MaxLength = 20
            Me.columnMSIC04Code.AllowDBNull = false
            Me.columnMSIC04Code.Caption = "MSIC 04 Code"
            Me.columnMSIC04Code.MaxLength = 20
            Me.columnMSIC05Code.AllowDBNull = false
            Me.columnMSIC05Code.Caption = "MSIC 05 Code"
            Me.columnMSIC05Code.MaxLength = 20
            Me.columnMSIC01Value.AllowDBNull = false
            Me.columnMSIC01Value.Caption = "MSIC 01 Value"
            Me.columnMSIC02Value.AllowDBNull = false
            Me.columnMSIC02Value.Caption = "MSIC 02 Value"
            Me.columnMSIC03Value.AllowDBNull = false
            Me.columnMSIC03Value.Caption = "MSIC 03 Value"
            Me.columnMSIC04Value.AllowDBNull = false
            Me.columnMSIC04Value.Caption = "MSIC 04 Value"
            Me.columnMSIC05Value.AllowDBNull = false
            Me.columnMSIC05Value.Caption = "MSIC 05 Value"
            Me.columnMSICOtherValue.AllowDBNull = false
            Me.columnMSICOtherValue.Caption = "MSIC Other Value"
            Me.columnMSIC01Percent.AllowDBNull = false
            Me.columnMSIC01Percent.Caption = "MSIC 01 Percent"
            Me.columnMISC02Percent.AllowDBNull = false
            Me.columnMISC02Percent.Caption = "MISC 02 Percent"
            Me.columnMISC03Percent.AllowDBNull = false
            Me.columnMISC03Percent.Caption = "MISC 03 Percent"
            Me.columnMISC04Percent.AllowDBNull = false
            Me.columnMISC04Percent.Caption = "MISC 04 Percent"
            Me.columnMISC05Percent.AllowDBNull = false
            Me.columnMISC05Percent.Caption = "MISC 05 Percent"
            Me.columnMSICOtherPercent.AllowDBNull = false
            Me.columnMSICOtherPercent.Caption = "MSIC Other Percent"
            Me.columnIsCarryForwardRefund.AllowDBNull = false
            Me.columnIsCarryForwardRefund.Caption = "Is Carry Forward Refund"
            Me.columnIsCarryForwardRefund.MaxLength = 1
            Me.columnAuthorizedPersonName.AllowDBNull = false
            Me.columnAuthorizedPersonName.Caption = "Authorized Person Name"
            Me.columnAuthorizedPersonName.MaxLength = 100
            Me.columnIdentityNew.AllowDBNull = false
            Me.columnIdentityNew.Caption = "Identity New"
            Me.columnIdentityNew.MaxLength = 20
            Me.columnIdentityOld.AllowDBNull = false
            Me.columnIdentityOld.Caption = "Identity Old"
            Me.columnIdentityOld.MaxLength = 20
            Me.columnIdentityPassport.AllowDBNull = false
            Me.columnIdentityPassport.Caption = "Identity Passport"
            Me.columnIdentityPassport.MaxLength = 20
            Me.columnNationality.AllowDBNull = false
            Me.columnNationality.MaxLength = 100
            Me.columnDeclarationDate.AllowDBNull = false
            Me.columnDeclarationDate.Caption = "Declaration Date"
            Me.columnReceiveDate.Caption = "Receive Date"
            Me.columnPostmarkDate.Caption = "Postmark Date"
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 20
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Document Note"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcGSTFillingProfileDesc.AllowDBNull = false
            Me.columnAcGSTFillingProfileDesc.Caption = "Profile Description"
            Me.columnAcGSTFillingProfileDesc.MaxLength = 100
            Me.columnFillingDateFrom.AllowDBNull = false
            Me.columnFillingDateFrom.Caption = "Filing Date From"
            Me.columnFillingDateTo.AllowDBNull = false
            Me.columnFillingDateTo.Caption = "Filing Date To"
            Me.columnFillingStatus.AllowDBNull = false
            Me.columnFillingStatus.Caption = "Filing Status"
            Me.columnFillingStatus.MaxLength = 20
            Me.columnAcJournalEntryMID.Caption = "Journal Entry ID"
            Me.columnAcJournalEntryMID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcGSTFillingMRow() As AcGSTFillingMRow
            Return CType(Me.NewRow,AcGSTFillingMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGSTFillingMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGSTFillingMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGSTFillingMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGSTFillingMRowChanged(Me, New AcGSTFillingMRowChangeEvent(CType(e.Row,AcGSTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGSTFillingMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGSTFillingMRowChanging(Me, New AcGSTFillingMRowChangeEvent(CType(e.Row,AcGSTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGSTFillingMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGSTFillingMRowDeleted(Me, New AcGSTFillingMRowChangeEvent(CType(e.Row,AcGSTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGSTFillingMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGSTFillingMRowDeleting(Me, New AcGSTFillingMRowChangeEvent(CType(e.Row,AcGSTFillingMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcGSTFillingMRow(ByVal row As AcGSTFillingMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22020AcGSTFillingMDM = New ims22020AcGSTFillingMDM()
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
            attribute2.FixedValue = "AcGSTFillingMDataTable"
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
    Partial Public Class AcGSTFillingMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGSTFillingM As AcGSTFillingMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGSTFillingM = CType(Me.Table,AcGSTFillingMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGSTFillingMID() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.AcGSTFillingMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.AcGSTFillingMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGSTFillingMDesc() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.AcGSTFillingMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.AcGSTFillingMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGSTFillingProfileID() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.AcGSTFillingProfileIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.AcGSTFillingProfileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsSubmit() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.IsSubmitColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.IsSubmitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRevisedCopy() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.IsRevisedCopyColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.IsRevisedCopyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxGstRegistrationNo() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.TaxGstRegistrationNoColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.TaxGstRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableDateFrom() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingM.TaxableDateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.TaxableDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableDateTo() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingM.TaxableDateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.TaxableDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnAndPaymentDueDate() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingM.ReturnAndPaymentDueDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.ReturnAndPaymentDueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_05a() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_05aColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_05aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_05b() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_05bColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_05bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_06a() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_06aColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_06aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_06b() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_06bColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_06bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_07() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_07Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_08() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_08Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_10() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_10Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_11() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_11Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_12() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_12Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_13() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_13Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_14() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_14Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_15() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_15Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_16() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_16Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_17() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_17Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GST03_18() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.GST03_18Column),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.GST03_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC01Code() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC01CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC01CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC02Code() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC02CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC02CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC03Code() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC03CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC03CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC04Code() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC04CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC04CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC05Code() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC05CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC05CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC01Value() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC01ValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC01ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC02Value() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC02ValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC02ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC03Value() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC03ValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC03ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC04Value() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC04ValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC04ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC05Value() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC05ValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC05ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSICOtherValue() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSICOtherValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSICOtherValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSIC01Percent() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSIC01PercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSIC01PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MISC02Percent() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MISC02PercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MISC02PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MISC03Percent() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MISC03PercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MISC03PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MISC04Percent() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MISC04PercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MISC04PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MISC05Percent() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MISC05PercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MISC05PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSICOtherPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcGSTFillingM.MSICOtherPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.MSICOtherPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCarryForwardRefund() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.IsCarryForwardRefundColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.IsCarryForwardRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuthorizedPersonName() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.AuthorizedPersonNameColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.AuthorizedPersonNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentityNew() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.IdentityNewColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.IdentityNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentityOld() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.IdentityOldColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.IdentityOldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentityPassport() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.IdentityPassportColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.IdentityPassportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nationality() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.NationalityColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationDate() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingM.DeclarationDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.DeclarationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.ReceiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiveDate' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.ReceiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostmarkDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.PostmarkDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostmarkDate' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.PostmarkDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.DocumentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGSTFillingM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGSTFillingProfileDesc() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.AcGSTFillingProfileDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.AcGSTFillingProfileDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingDateFrom() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingM.FillingDateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.FillingDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingDateTo() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingM.FillingDateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.FillingDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingStatus() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingM.FillingStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingM.FillingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcJournalEntryMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingM.AcJournalEntryMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcJournalEntryMID' in table 'AcGSTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingM.AcJournalEntryMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReceiveDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.ReceiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReceiveDateNull()
            Me(Me.tableAcGSTFillingM.ReceiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPostmarkDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.PostmarkDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPostmarkDateNull()
            Me(Me.tableAcGSTFillingM.PostmarkDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcGSTFillingM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.DocumentRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcGSTFillingM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.ExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcGSTFillingM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcGSTFillingM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcGSTFillingM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcGSTFillingM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.DocumentNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcGSTFillingM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcGSTFillingM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcGSTFillingM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcGSTFillingM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGSTFillingM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcJournalEntryMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGSTFillingM.AcJournalEntryMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcJournalEntryMIDNull()
            Me(Me.tableAcGSTFillingM.AcJournalEntryMIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcGSTFillingMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcGSTFillingMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcGSTFillingMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcGSTFillingMRow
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

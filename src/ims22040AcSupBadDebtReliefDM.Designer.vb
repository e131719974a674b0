'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22040AcSupBadDebtReliefDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims22040AcSupBadDebtReliefDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcSupBadDebtRelief As AcSupBadDebtReliefDataTable
    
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
            If (Not (ds.Tables("AcSupBadDebtRelief")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupBadDebtReliefDataTable(ds.Tables("AcSupBadDebtRelief")))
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
    Public ReadOnly Property AcSupBadDebtRelief() As AcSupBadDebtReliefDataTable
        Get
            Return Me.tableAcSupBadDebtRelief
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
        Dim cln As ims22040AcSupBadDebtReliefDM = CType(MyBase.Clone,ims22040AcSupBadDebtReliefDM)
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
            If (Not (ds.Tables("AcSupBadDebtRelief")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupBadDebtReliefDataTable(ds.Tables("AcSupBadDebtRelief")))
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
        Me.tableAcSupBadDebtRelief = CType(MyBase.Tables("AcSupBadDebtRelief"),AcSupBadDebtReliefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupBadDebtRelief) Is Nothing) Then
                Me.tableAcSupBadDebtRelief.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22040AcSupBadDebtReliefDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupBadDebtRelief = New AcSupBadDebtReliefDataTable()
        MyBase.Tables.Add(Me.tableAcSupBadDebtRelief)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupBadDebtRelief() As Boolean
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
        Dim ds As ims22040AcSupBadDebtReliefDM = New ims22040AcSupBadDebtReliefDM()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcSupBadDebtReliefDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupBadDebtReliefRow)
        
        Private columnAcSupBadDebtReliefID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnMatchType As Global.System.Data.DataColumn
        
        Private columnMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnMatchDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentAmountBalance As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnDocumentLocalAmountBalance As Global.System.Data.DataColumn
        
        Private columnIsEnableGST As Global.System.Data.DataColumn
        
        Private columnAcTaxID As Global.System.Data.DataColumn
        
        Private columnIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnGSTPercent As Global.System.Data.DataColumn
        
        Private columnDocumentAmountBalanceWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentAmountBalanceWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalAmountBalanceWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalAmountBalanceWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoTrade As Global.System.Data.DataColumn
        
        Private columnAccountNoBadDebtTrade As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTInput As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTOutput As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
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
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnAccountDescTrade As Global.System.Data.DataColumn
        
        Private columnAccountDescBadDebtTrade As Global.System.Data.DataColumn
        
        Private columnOverdueDays As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTInput As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTOutput As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcSupBadDebtRelief"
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
        Public ReadOnly Property AcSupBadDebtReliefIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupBadDebtReliefID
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
        Public ReadOnly Property AcSupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierID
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
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchDocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchDocumentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentAmountBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentAmountBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCurrencyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCurrencyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalAmountBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalAmountBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGSTInclusive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSTPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentAmountBalanceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentAmountBalanceWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentAmountBalanceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentAmountBalanceWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalAmountBalanceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalAmountBalanceWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalAmountBalanceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalAmountBalanceWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoBadDebtTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoBadDebtTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTInputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTInput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGSTOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGSTOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobID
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
        Public ReadOnly Property AcSupplierNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierName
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescBadDebtTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescBadDebtTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverdueDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverdueDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescGSTInputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescGSTInput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescGSTOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescGSTOutput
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupBadDebtReliefRow
            Get
                Return CType(Me.Rows(index),AcSupBadDebtReliefRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupBadDebtReliefRowChanging As AcSupBadDebtReliefRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupBadDebtReliefRowChanged As AcSupBadDebtReliefRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupBadDebtReliefRowDeleting As AcSupBadDebtReliefRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupBadDebtReliefRowDeleted As AcSupBadDebtReliefRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupBadDebtReliefRow(ByVal row As AcSupBadDebtReliefRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupBadDebtReliefRow(ByVal AcSupBadDebtReliefID As String, ByVal AcCompanyID As String, ByVal AcSupplierID As String, ByVal AcLocationID As String, ByVal DocumentDate As Date, ByVal MatchType As String, ByVal MatchDocumentNo As String, ByVal MatchDocumentDate As Date, ByVal DocumentAmountBalance As Decimal, ByVal AcCurrencyID As String, ByVal CurrencyRate As Decimal, ByVal DocumentLocalAmountBalance As Decimal, ByVal IsEnableGST As String, ByVal AcTaxID As String, ByVal IsGSTInclusive As String, ByVal GSTPercent As Decimal, ByVal DocumentAmountBalanceWithGST As Decimal, ByVal DocumentAmountBalanceWithoutGST As Decimal, ByVal DocumentGSTAmount As Decimal, ByVal DocumentLocalGSTAmount As Decimal, ByVal DocumentLocalAmountBalanceWithGST As Decimal, ByVal DocumentLocalAmountBalanceWithoutGST As Decimal, ByVal AccountNoTrade As String, ByVal AccountNoBadDebtTrade As String, ByVal AccountNoGSTInput As String, ByVal AccountNoGSTOutput As String, ByVal AcAccountDepartmentID As String, ByVal AcAccountJobID As String, ByVal RefDocumentNo As String, ByVal DocumentRemark As String, ByVal ExtraRemark1 As String, ByVal ExtraRemark2 As String, ByVal ExtraRemark3 As String, ByVal ExtraRemark4 As String, ByVal DocumentNote As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcSupplierName As String, ByVal AcLocationDesc As String, ByVal AcCompanyName As String, ByVal AcAccountJobDesc As String, ByVal AcAccountDepartmentDesc As String, ByVal AccountDescTrade As String, ByVal AccountDescBadDebtTrade As String, ByVal OverdueDays As Integer, ByVal AccountDescGSTInput As String, ByVal AccountDescGSTOutput As String) As AcSupBadDebtReliefRow
            Dim rowAcSupBadDebtReliefRow As AcSupBadDebtReliefRow = CType(Me.NewRow,AcSupBadDebtReliefRow)
            Dim columnValuesArray() As Object = New Object() {AcSupBadDebtReliefID, AcCompanyID, AcSupplierID, AcLocationID, DocumentDate, MatchType, MatchDocumentNo, MatchDocumentDate, DocumentAmountBalance, AcCurrencyID, CurrencyRate, DocumentLocalAmountBalance, IsEnableGST, AcTaxID, IsGSTInclusive, GSTPercent, DocumentAmountBalanceWithGST, DocumentAmountBalanceWithoutGST, DocumentGSTAmount, DocumentLocalGSTAmount, DocumentLocalAmountBalanceWithGST, DocumentLocalAmountBalanceWithoutGST, AccountNoTrade, AccountNoBadDebtTrade, AccountNoGSTInput, AccountNoGSTOutput, AcAccountDepartmentID, AcAccountJobID, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupplierName, AcLocationDesc, AcCompanyName, AcAccountJobDesc, AcAccountDepartmentDesc, AccountDescTrade, AccountDescBadDebtTrade, OverdueDays, AccountDescGSTInput, AccountDescGSTOutput}
            rowAcSupBadDebtReliefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupBadDebtReliefRow)
            Return rowAcSupBadDebtReliefRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupBadDebtReliefID(ByVal AcSupBadDebtReliefID As String) As AcSupBadDebtReliefRow
            Return CType(Me.Rows.Find(New Object() {AcSupBadDebtReliefID}),AcSupBadDebtReliefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupBadDebtReliefDataTable = CType(MyBase.Clone,AcSupBadDebtReliefDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupBadDebtReliefDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupBadDebtReliefID = MyBase.Columns("AcSupBadDebtReliefID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchDocumentDate = MyBase.Columns("MatchDocumentDate")
            Me.columnDocumentAmountBalance = MyBase.Columns("DocumentAmountBalance")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnDocumentLocalAmountBalance = MyBase.Columns("DocumentLocalAmountBalance")
            Me.columnIsEnableGST = MyBase.Columns("IsEnableGST")
            Me.columnAcTaxID = MyBase.Columns("AcTaxID")
            Me.columnIsGSTInclusive = MyBase.Columns("IsGSTInclusive")
            Me.columnGSTPercent = MyBase.Columns("GSTPercent")
            Me.columnDocumentAmountBalanceWithGST = MyBase.Columns("DocumentAmountBalanceWithGST")
            Me.columnDocumentAmountBalanceWithoutGST = MyBase.Columns("DocumentAmountBalanceWithoutGST")
            Me.columnDocumentGSTAmount = MyBase.Columns("DocumentGSTAmount")
            Me.columnDocumentLocalGSTAmount = MyBase.Columns("DocumentLocalGSTAmount")
            Me.columnDocumentLocalAmountBalanceWithGST = MyBase.Columns("DocumentLocalAmountBalanceWithGST")
            Me.columnDocumentLocalAmountBalanceWithoutGST = MyBase.Columns("DocumentLocalAmountBalanceWithoutGST")
            Me.columnAccountNoTrade = MyBase.Columns("AccountNoTrade")
            Me.columnAccountNoBadDebtTrade = MyBase.Columns("AccountNoBadDebtTrade")
            Me.columnAccountNoGSTInput = MyBase.Columns("AccountNoGSTInput")
            Me.columnAccountNoGSTOutput = MyBase.Columns("AccountNoGSTOutput")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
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
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAccountDescTrade = MyBase.Columns("AccountDescTrade")
            Me.columnAccountDescBadDebtTrade = MyBase.Columns("AccountDescBadDebtTrade")
            Me.columnOverdueDays = MyBase.Columns("OverdueDays")
            Me.columnAccountDescGSTInput = MyBase.Columns("AccountDescGSTInput")
            Me.columnAccountDescGSTOutput = MyBase.Columns("AccountDescGSTOutput")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupBadDebtReliefID = New Global.System.Data.DataColumn("AcSupBadDebtReliefID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupBadDebtReliefID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcSupplierID = New Global.System.Data.DataColumn("AcSupplierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchDocumentDate = New Global.System.Data.DataColumn("MatchDocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentDate)
            Me.columnDocumentAmountBalance = New Global.System.Data.DataColumn("DocumentAmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentAmountBalance)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnDocumentLocalAmountBalance = New Global.System.Data.DataColumn("DocumentLocalAmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalAmountBalance)
            Me.columnIsEnableGST = New Global.System.Data.DataColumn("IsEnableGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGST)
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnIsGSTInclusive = New Global.System.Data.DataColumn("IsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGSTInclusive)
            Me.columnGSTPercent = New Global.System.Data.DataColumn("GSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTPercent)
            Me.columnDocumentAmountBalanceWithGST = New Global.System.Data.DataColumn("DocumentAmountBalanceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentAmountBalanceWithGST)
            Me.columnDocumentAmountBalanceWithoutGST = New Global.System.Data.DataColumn("DocumentAmountBalanceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentAmountBalanceWithoutGST)
            Me.columnDocumentGSTAmount = New Global.System.Data.DataColumn("DocumentGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentGSTAmount)
            Me.columnDocumentLocalGSTAmount = New Global.System.Data.DataColumn("DocumentLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalGSTAmount)
            Me.columnDocumentLocalAmountBalanceWithGST = New Global.System.Data.DataColumn("DocumentLocalAmountBalanceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalAmountBalanceWithGST)
            Me.columnDocumentLocalAmountBalanceWithoutGST = New Global.System.Data.DataColumn("DocumentLocalAmountBalanceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalAmountBalanceWithoutGST)
            Me.columnAccountNoTrade = New Global.System.Data.DataColumn("AccountNoTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTrade)
            Me.columnAccountNoBadDebtTrade = New Global.System.Data.DataColumn("AccountNoBadDebtTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoBadDebtTrade)
            Me.columnAccountNoGSTInput = New Global.System.Data.DataColumn("AccountNoGSTInput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTInput)
            Me.columnAccountNoGSTOutput = New Global.System.Data.DataColumn("AccountNoGSTOutput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTOutput)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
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
            Me.columnAcSupplierName = New Global.System.Data.DataColumn("AcSupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierName)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAccountDescTrade = New Global.System.Data.DataColumn("AccountDescTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTrade)
            Me.columnAccountDescBadDebtTrade = New Global.System.Data.DataColumn("AccountDescBadDebtTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescBadDebtTrade)
            Me.columnOverdueDays = New Global.System.Data.DataColumn("OverdueDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdueDays)
            Me.columnAccountDescGSTInput = New Global.System.Data.DataColumn("AccountDescGSTInput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTInput)
            Me.columnAccountDescGSTOutput = New Global.System.Data.DataColumn("AccountDescGSTOutput", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTOutput)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcSupBadDebtRelief", New Global.System.Data.DataColumn() {Me.columnAcSupBadDebtReliefID}, true))
            Me.columnAcSupBadDebtReliefID.AllowDBNull = false
            Me.columnAcSupBadDebtReliefID.Unique = true
            Me.columnAcSupBadDebtReliefID.Caption = "Document Number"
            Me.columnAcSupBadDebtReliefID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcSupplierID.AllowDBNull = false
            Me.columnAcSupplierID.Caption = "Supplier ID"
            Me.columnAcSupplierID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnMatchType.AllowDBNull = false
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.AllowDBNull = false
            Me.columnMatchDocumentNo.Caption = "Match Document Number"
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchDocumentDate.AllowDBNull = false
            Me.columnMatchDocumentDate.Caption = "Match Document Date"
            Me.columnDocumentAmountBalance.AllowDBNull = false
            Me.columnDocumentAmountBalance.Caption = "Amount"
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnCurrencyRate.Caption = "Currency Rate"
            Me.columnDocumentLocalAmountBalance.AllowDBNull = false
            Me.columnDocumentLocalAmountBalance.Caption = "Local Amount"
            Me.columnIsEnableGST.AllowDBNull = false
            Me.columnIsEnableGST.Caption = "Is Enable GST"
            Me.columnIsEnableGST.MaxLength = 1
            Me.columnAcTaxID.AllowDBNull = false
            Me.columnAcTaxID.Caption = "Tax ID"
            Me.columnAcTaxID.DefaultValue = CType("AJP",String)
            Me.columnAcTaxID.MaxLength = 20
            Me.columnIsGSTInclusive.AllowDBNull = false
            Me.columnIsGSTInclusive.Caption = "Is GST Inclusive"
            Me.columnIsGSTInclusive.DefaultValue = CType("Y",String)
            Me.columnIsGSTInclusive.MaxLength = 1
            Me.columnGSTPercent.AllowDBNull = false
            Me.columnGSTPercent.Caption = "GST Percent"
            Me.columnGSTPercent.DefaultValue = CType(6,Decimal)
            Me.columnDocumentAmountBalanceWithGST.AllowDBNull = false
            Me.columnDocumentAmountBalanceWithGST.Caption = "Amount With GST"
            Me.columnDocumentAmountBalanceWithoutGST.AllowDBNull = false
            Me.columnDocumentAmountBalanceWithoutGST.Caption = "Amount Without GST"
            Me.columnDocumentGSTAmount.AllowDBNull = false
            Me.columnDocumentGSTAmount.Caption = "GST Amount"
            Me.columnDocumentLocalGSTAmount.AllowDBNull = false
            Me.columnDocumentLocalGSTAmount.Caption = "Local GST Amount"
            Me.columnDocumentLocalAmountBalanceWithGST.AllowDBNull = false
            Me.columnDocumentLocalAmountBalanceWithGST.Caption = "Local Amount With GST"
            Me.columnDocumentLocalAmountBalanceWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalAmountBalanceWithoutGST.Caption = "Local Amount Without GST"
            Me.columnAccountNoTrade.AllowDBNull = false
            Me.columnAccountNoTrade.Caption = "Trade Debtor Control Account"
            Me.columnAccountNoTrade.MaxLength = 20
            Me.columnAccountNoBadDebtTrade.AllowDBNull = false
            Me.columnAccountNoBadDebtTrade.Caption = "Trade Debtor (Bad Debt) Control Account"
            Me.columnAccountNoBadDebtTrade.MaxLength = 20
            Me.columnAccountNoGSTInput.AllowDBNull = false
            Me.columnAccountNoGSTInput.Caption = "GST Input Control Account"
            Me.columnAccountNoGSTInput.MaxLength = 20
            Me.columnAccountNoGSTOutput.AllowDBNull = false
            Me.columnAccountNoGSTOutput.Caption = "GST Output Control Account"
            Me.columnAccountNoGSTOutput.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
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
            Me.columnAcSupplierName.AllowDBNull = false
            Me.columnAcSupplierName.Caption = "Supplier Name"
            Me.columnAcSupplierName.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAccountDescTrade.AllowDBNull = false
            Me.columnAccountDescTrade.Caption = "Trade Debtor Control Account Description"
            Me.columnAccountDescTrade.MaxLength = 100
            Me.columnAccountDescBadDebtTrade.AllowDBNull = false
            Me.columnAccountDescBadDebtTrade.Caption = "Trade Debtor (Bad Debt) Control Account Description"
            Me.columnAccountDescBadDebtTrade.MaxLength = 100
            Me.columnOverdueDays.Caption = "Document Overdue Days"
            Me.columnAccountDescGSTInput.AllowDBNull = false
            Me.columnAccountDescGSTInput.Caption = "GST Input Control Account Description"
            Me.columnAccountDescGSTInput.MaxLength = 100
            Me.columnAccountDescGSTOutput.AllowDBNull = false
            Me.columnAccountDescGSTOutput.Caption = "GST Output Control Account Description"
            Me.columnAccountDescGSTOutput.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupBadDebtReliefRow() As AcSupBadDebtReliefRow
            Return CType(Me.NewRow,AcSupBadDebtReliefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupBadDebtReliefRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupBadDebtReliefRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcSupBadDebtReliefRowChanged(Me, New AcSupBadDebtReliefRowChangeEvent(CType(e.Row,AcSupBadDebtReliefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcSupBadDebtReliefRowChanging(Me, New AcSupBadDebtReliefRowChangeEvent(CType(e.Row,AcSupBadDebtReliefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcSupBadDebtReliefRowDeleted(Me, New AcSupBadDebtReliefRowChangeEvent(CType(e.Row,AcSupBadDebtReliefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcSupBadDebtReliefRowDeleting(Me, New AcSupBadDebtReliefRowChangeEvent(CType(e.Row,AcSupBadDebtReliefRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupBadDebtReliefRow(ByVal row As AcSupBadDebtReliefRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22040AcSupBadDebtReliefDM = New ims22040AcSupBadDebtReliefDM()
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
            attribute2.FixedValue = "AcSupBadDebtReliefDataTable"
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
    Public Class AcSupBadDebtReliefRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupBadDebtRelief As AcSupBadDebtReliefDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupBadDebtRelief = CType(Me.Table,AcSupBadDebtReliefDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupBadDebtReliefID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcSupBadDebtReliefIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcSupBadDebtReliefIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcSupplierIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcSupplierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchType() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.MatchTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.MatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentNo() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.MatchDocumentNoColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.MatchDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.MatchDocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.MatchDocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentAmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentAmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentAmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.CurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalAmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentLocalAmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentLocalAmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableGST() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.IsEnableGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.IsEnableGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcTaxIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcTaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.IsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.IsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.GSTPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.GSTPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentAmountBalanceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentAmountBalanceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentAmountBalanceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentAmountBalanceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentAmountBalanceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentAmountBalanceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentLocalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentLocalGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalAmountBalanceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentLocalAmountBalanceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentLocalAmountBalanceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalAmountBalanceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentLocalAmountBalanceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentLocalAmountBalanceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTrade() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountNoTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountNoTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoBadDebtTrade() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountNoBadDebtTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountNoBadDebtTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTInput() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountNoGSTInputColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountNoGSTInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTOutput() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountNoGSTOutputColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountNoGSTOutputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.RefDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.DocumentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierName() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcSupplierNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcSupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTrade() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountDescTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountDescTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescBadDebtTrade() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountDescBadDebtTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountDescBadDebtTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverdueDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupBadDebtRelief.OverdueDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverdueDays' in table 'AcSupBadDebtRelief' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.OverdueDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTInput() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountDescGSTInputColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountDescGSTInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTOutput() As String
            Get
                Return CType(Me(Me.tableAcSupBadDebtRelief.AccountDescGSTOutputColumn),String)
            End Get
            Set
                Me(Me.tableAcSupBadDebtRelief.AccountDescGSTOutputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcSupBadDebtRelief.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.DocumentRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcSupBadDebtRelief.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.ExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcSupBadDebtRelief.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcSupBadDebtRelief.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcSupBadDebtRelief.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcSupBadDebtRelief.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.DocumentNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcSupBadDebtRelief.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcSupBadDebtRelief.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcSupBadDebtRelief.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcSupBadDebtRelief.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcSupBadDebtRelief.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOverdueDaysNull() As Boolean
            Return Me.IsNull(Me.tableAcSupBadDebtRelief.OverdueDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOverdueDaysNull()
            Me(Me.tableAcSupBadDebtRelief.OverdueDaysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcSupBadDebtReliefRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcSupBadDebtReliefRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcSupBadDebtReliefRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcSupBadDebtReliefRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcSupBadDebtReliefRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSupBadDebtReliefRowChangeEvent)
End Class

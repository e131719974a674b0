Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims22000AcAccountBRDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims22000AcAccountBRDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcAccountBR As AcAccountBRDataTable
    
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
            If (Not (ds.Tables("AcAccountBR")) Is Nothing) Then
                MyBase.Tables.Add(New AcAccountBRDataTable(ds.Tables("AcAccountBR")))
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
    Public ReadOnly Property AcAccountBR() As AcAccountBRDataTable
        Get
            Return Me.tableAcAccountBR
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
        Dim cln As ims22000AcAccountBRDM = CType(MyBase.Clone,ims22000AcAccountBRDM)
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
            If (Not (ds.Tables("AcAccountBR")) Is Nothing) Then
                MyBase.Tables.Add(New AcAccountBRDataTable(ds.Tables("AcAccountBR")))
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
        Me.tableAcAccountBR = CType(MyBase.Tables("AcAccountBR"),AcAccountBRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcAccountBR) Is Nothing) Then
                Me.tableAcAccountBR.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims22000AcAccountBRDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcAccountBR = New AcAccountBRDataTable()
        MyBase.Tables.Add(Me.tableAcAccountBR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcAccountBR() As Boolean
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
        Dim ds As ims22000AcAccountBRDM = New ims22000AcAccountBRDM()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub AcAccountBRRowChangeEventHandler(ByVal sender As Object, ByVal e As AcAccountBRRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcAccountBRDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcAccountBRRow)
        
        Private columnAcAccountBRID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAccountNo As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnYearMonthID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentNumber As Global.System.Data.DataColumn
        
        Private columnBankReferenceNumber As Global.System.Data.DataColumn
        
        Private columnPayee As Global.System.Data.DataColumn
        
        Private columnAmountDebit As Global.System.Data.DataColumn
        
        Private columnAmountCredit As Global.System.Data.DataColumn
        
        Private columnAmountBalance As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnLocalAmountDebit As Global.System.Data.DataColumn
        
        Private columnLocalAmountCredit As Global.System.Data.DataColumn
        
        Private columnLocalAmountBalance As Global.System.Data.DataColumn
        
        Private columnRemark1 As Global.System.Data.DataColumn
        
        Private columnReconcileDate As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAccountDesc As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcAccountBR"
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
        Public ReadOnly Property AcAccountBRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountBRID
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
        Public ReadOnly Property AccountNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNo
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
        Public ReadOnly Property YearMonthIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearMonthID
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
        Public ReadOnly Property DocumentNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankReferenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankReferenceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountBalance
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
        Public ReadOnly Property LocalAmountDebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalAmountDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalAmountCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalAmountCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalAmountBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalAmountBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Remark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReconcileDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReconcileDate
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
        Public ReadOnly Property AccountDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDesc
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcAccountBRRow
            Get
                Return CType(Me.Rows(index),AcAccountBRRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountBRRowChanging As AcAccountBRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountBRRowChanged As AcAccountBRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountBRRowDeleting As AcAccountBRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcAccountBRRowDeleted As AcAccountBRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcAccountBRRow(ByVal row As AcAccountBRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcAccountBRRow( _
                    ByVal AcAccountBRID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AccountNo As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal YearMonthID As Integer,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentNumber As String,  _
                    ByVal BankReferenceNumber As String,  _
                    ByVal Payee As String,  _
                    ByVal AmountDebit As Decimal,  _
                    ByVal AmountCredit As Decimal,  _
                    ByVal AmountBalance As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal LocalAmountDebit As Decimal,  _
                    ByVal LocalAmountCredit As Decimal,  _
                    ByVal LocalAmountBalance As Decimal,  _
                    ByVal Remark1 As String,  _
                    ByVal ReconcileDate As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AccountDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcCompanyName As String) As AcAccountBRRow
            Dim rowAcAccountBRRow As AcAccountBRRow = CType(Me.NewRow,AcAccountBRRow)
            Dim columnValuesArray() As Object = New Object() {AcAccountBRID, AcCompanyID, AccountNo, AcLocationID, AcAccountDepartmentID, AcAccountJobID, YearMonthID, DocumentDate, DocumentNumber, BankReferenceNumber, Payee, AmountDebit, AmountCredit, AmountBalance, AcCurrencyID, CurrencyRate, LocalAmountDebit, LocalAmountCredit, LocalAmountBalance, Remark1, ReconcileDate, CreateBy, CreateDate, EditBy, EditDate, Stamp, AccountDesc, AcLocationDesc, AcAccountJobDesc, AcAccountDepartmentDesc, AcCompanyName}
            rowAcAccountBRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcAccountBRRow)
            Return rowAcAccountBRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcAccountBRID(ByVal AcAccountBRID As String) As AcAccountBRRow
            Return CType(Me.Rows.Find(New Object() {AcAccountBRID}),AcAccountBRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcAccountBRDataTable = CType(MyBase.Clone,AcAccountBRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcAccountBRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcAccountBRID = MyBase.Columns("AcAccountBRID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAccountNo = MyBase.Columns("AccountNo")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnYearMonthID = MyBase.Columns("YearMonthID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentNumber = MyBase.Columns("DocumentNumber")
            Me.columnBankReferenceNumber = MyBase.Columns("BankReferenceNumber")
            Me.columnPayee = MyBase.Columns("Payee")
            Me.columnAmountDebit = MyBase.Columns("AmountDebit")
            Me.columnAmountCredit = MyBase.Columns("AmountCredit")
            Me.columnAmountBalance = MyBase.Columns("AmountBalance")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnLocalAmountDebit = MyBase.Columns("LocalAmountDebit")
            Me.columnLocalAmountCredit = MyBase.Columns("LocalAmountCredit")
            Me.columnLocalAmountBalance = MyBase.Columns("LocalAmountBalance")
            Me.columnRemark1 = MyBase.Columns("Remark1")
            Me.columnReconcileDate = MyBase.Columns("ReconcileDate")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAccountDesc = MyBase.Columns("AccountDesc")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcAccountJobDesc = MyBase.Columns("AcAccountJobDesc")
            Me.columnAcAccountDepartmentDesc = MyBase.Columns("AcAccountDepartmentDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcAccountBRID = New Global.System.Data.DataColumn("AcAccountBRID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountBRID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAccountNo = New Global.System.Data.DataColumn("AccountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNo)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcAccountDepartmentID = New Global.System.Data.DataColumn("AcAccountDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobID = New Global.System.Data.DataColumn("AcAccountJobID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnYearMonthID = New Global.System.Data.DataColumn("YearMonthID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearMonthID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentNumber = New Global.System.Data.DataColumn("DocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNumber)
            Me.columnBankReferenceNumber = New Global.System.Data.DataColumn("BankReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankReferenceNumber)
            Me.columnPayee = New Global.System.Data.DataColumn("Payee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayee)
            Me.columnAmountDebit = New Global.System.Data.DataColumn("AmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDebit)
            Me.columnAmountCredit = New Global.System.Data.DataColumn("AmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountCredit)
            Me.columnAmountBalance = New Global.System.Data.DataColumn("AmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountBalance)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnLocalAmountDebit = New Global.System.Data.DataColumn("LocalAmountDebit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountDebit)
            Me.columnLocalAmountCredit = New Global.System.Data.DataColumn("LocalAmountCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountCredit)
            Me.columnLocalAmountBalance = New Global.System.Data.DataColumn("LocalAmountBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalAmountBalance)
            Me.columnRemark1 = New Global.System.Data.DataColumn("Remark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark1)
            Me.columnReconcileDate = New Global.System.Data.DataColumn("ReconcileDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReconcileDate)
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
            Me.columnAccountDesc = New Global.System.Data.DataColumn("AccountDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDesc)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcAccountJobDesc = New Global.System.Data.DataColumn("AcAccountJobDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New Global.System.Data.DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcAccountBR", New Global.System.Data.DataColumn() {Me.columnAcAccountBRID}, true))
            Me.columnAcAccountBRID.AllowDBNull = false
            Me.columnAcAccountBRID.Unique = true
            Me.columnAcAccountBRID.Caption = "Transaction ID"
            Me.columnAcAccountBRID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAccountNo.AllowDBNull = false
            Me.columnAccountNo.Caption = "Bank Account"
            Me.columnAccountNo.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnYearMonthID.AllowDBNull = false
            Me.columnYearMonthID.Caption = "Year Month ID"
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDocumentNumber.AllowDBNull = false
            Me.columnDocumentNumber.Caption = "Document Number"
            Me.columnDocumentNumber.MaxLength = 20
            Me.columnBankReferenceNumber.AllowDBNull = false
            Me.columnBankReferenceNumber.Caption = "Bank Reference Number"
            Me.columnPayee.AllowDBNull = false
            Me.columnPayee.MaxLength = 100
            Me.columnAmountDebit.AllowDBNull = false
            Me.columnAmountDebit.Caption = "Debit Amount"
            Me.columnAmountCredit.AllowDBNull = false
            Me.columnAmountCredit.Caption = "Credit Amount"
            Me.columnAmountBalance.AllowDBNull = false
            Me.columnAmountBalance.Caption = "Balance Amount"
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnCurrencyRate.Caption = "Currency Rate"
            Me.columnLocalAmountDebit.AllowDBNull = false
            Me.columnLocalAmountDebit.Caption = "Local Debit Amount"
            Me.columnLocalAmountCredit.AllowDBNull = false
            Me.columnLocalAmountCredit.Caption = "Local Credit Amount"
            Me.columnLocalAmountBalance.AllowDBNull = false
            Me.columnLocalAmountBalance.Caption = "Local Balance Amount"
            Me.columnRemark1.Caption = "Remark"
            Me.columnReconcileDate.Caption = "Reconciled Date"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAccountDesc.AllowDBNull = false
            Me.columnAccountDesc.Caption = "Bank Account Description"
            Me.columnAccountDesc.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcAccountBRRow() As AcAccountBRRow
            Return CType(Me.NewRow,AcAccountBRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcAccountBRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcAccountBRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcAccountBRRowChanged(Me, New AcAccountBRRowChangeEvent(CType(e.Row,AcAccountBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcAccountBRRowChanging(Me, New AcAccountBRRowChangeEvent(CType(e.Row,AcAccountBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcAccountBRRowDeleted(Me, New AcAccountBRRowChangeEvent(CType(e.Row,AcAccountBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcAccountBRRowDeleting(Me, New AcAccountBRRowChangeEvent(CType(e.Row,AcAccountBRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcAccountBRRow(ByVal row As AcAccountBRRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22000AcAccountBRDM = New ims22000AcAccountBRDM()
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
            attribute2.FixedValue = "AcAccountBRDataTable"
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
    Public Class AcAccountBRRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcAccountBR As AcAccountBRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcAccountBR = CType(Me.Table,AcAccountBRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountBRID() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcAccountBRIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcAccountBRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNo() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AccountNoColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearMonthID() As Integer
            Get
                Return CType(Me(Me.tableAcAccountBR.YearMonthIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcAccountBR.YearMonthIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcAccountBR.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcAccountBR.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNumber() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.DocumentNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.DocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankReferenceNumber() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.BankReferenceNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.BankReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payee() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.PayeeColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.PayeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebit() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountBR.AmountDebitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountBR.AmountDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCredit() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountBR.AmountCreditColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountBR.AmountCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountBR.AmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountBR.AmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountBR.CurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountBR.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalAmountDebit() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountBR.LocalAmountDebitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountBR.LocalAmountDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalAmountCredit() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountBR.LocalAmountCreditColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountBR.LocalAmountCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalAmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcAccountBR.LocalAmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcAccountBR.LocalAmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountBR.Remark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark1' in table 'AcAccountBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountBR.Remark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconcileDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountBR.ReconcileDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReconcileDate' in table 'AcAccountBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountBR.ReconcileDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountBR.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcAccountBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountBR.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountBR.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcAccountBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountBR.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountBR.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcAccountBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountBR.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountBR.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcAccountBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountBR.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcAccountBR.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcAccountBR.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AccountDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AccountDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcAccountBR.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcAccountBR.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcAccountBR.AcCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyName' in table 'AcAccountBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcAccountBR.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcAccountBR.Remark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemark1Null()
            Me(Me.tableAcAccountBR.Remark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReconcileDateNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountBR.ReconcileDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReconcileDateNull()
            Me(Me.tableAcAccountBR.ReconcileDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountBR.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcAccountBR.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountBR.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcAccountBR.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountBR.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcAccountBR.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountBR.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcAccountBR.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcAccountBR.AcCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyNameNull()
            Me(Me.tableAcAccountBR.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcAccountBRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcAccountBRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcAccountBRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcAccountBRRow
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

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30700PopAcCustomerDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims30700PopAcCustomerDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcCustomer As Acvw_popAcCustomerDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcCustomerDataTable(ds.Tables("Acvw_popAcCustomer")))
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
    Public ReadOnly Property Acvw_popAcCustomer() As Acvw_popAcCustomerDataTable
        Get
            Return Me.tableAcvw_popAcCustomer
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
        Dim cln As ims30700PopAcCustomerDM = CType(MyBase.Clone,ims30700PopAcCustomerDM)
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
            If (Not (ds.Tables("Acvw_popAcCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcCustomerDataTable(ds.Tables("Acvw_popAcCustomer")))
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
        Me.tableAcvw_popAcCustomer = CType(MyBase.Tables("Acvw_popAcCustomer"),Acvw_popAcCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcCustomer) Is Nothing) Then
                Me.tableAcvw_popAcCustomer.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims30700PopAcCustomerDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcCustomer = New Acvw_popAcCustomerDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcCustomer)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcCustomer() As Boolean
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
        Dim ds As ims30700PopAcCustomerDM = New ims30700PopAcCustomerDM()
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
    Public Delegate Sub Acvw_popAcCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcCustomerRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_popAcCustomerDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcCustomerRow)
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnAcCustomerName As Global.System.Data.DataColumn
        
        Private columnIsMember As Global.System.Data.DataColumn
        
        Private columnMemberPointBalance As Global.System.Data.DataColumn
        
        Private columnMemberNo As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnAcTermID As Global.System.Data.DataColumn
        
        Private columnAcSalesmanID As Global.System.Data.DataColumn
        
        Private columnBillingAddress1 As Global.System.Data.DataColumn
        
        Private columnBillingAddress2 As Global.System.Data.DataColumn
        
        Private columnBillingAddress3 As Global.System.Data.DataColumn
        
        Private columnBillingAddress4 As Global.System.Data.DataColumn
        
        Private columnBillingTel1 As Global.System.Data.DataColumn
        
        Private columnBillingTel2 As Global.System.Data.DataColumn
        
        Private columnBillingFax1 As Global.System.Data.DataColumn
        
        Private columnBillingFax2 As Global.System.Data.DataColumn
        
        Private columnBillingPostalCode As Global.System.Data.DataColumn
        
        Private columnBillingContact1 As Global.System.Data.DataColumn
        
        Private columnBillingContact2 As Global.System.Data.DataColumn
        
        Private columnBillingEmail As Global.System.Data.DataColumn
        
        Private columnBillingHomePage As Global.System.Data.DataColumn
        
        Private columnAcCustomerNickName As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnLocalCreditLimit As Global.System.Data.DataColumn
        
        Private columnLocalBalanceAmount As Global.System.Data.DataColumn
        
        Private columnLongestOutstandingDate As Global.System.Data.DataColumn
        
        Private columnLongestOustandingDays As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnTermDays As Global.System.Data.DataColumn
        
        Private columnAcTermDesc As Global.System.Data.DataColumn
        
        Private columnAcSalesmanName As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnMobileNo As Global.System.Data.DataColumn
        
        Private columnIsAllowPrintStatement As Global.System.Data.DataColumn
        
        Private columnAcCusGroupID As Global.System.Data.DataColumn
        
        Private columnAcCusUDGroupID As Global.System.Data.DataColumn
        
        Private columnAcCusGroupDesc As Global.System.Data.DataColumn
        
        Private columnAcCusUDGroupDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcCustomer"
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
        Public ReadOnly Property AcCustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsMemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMember
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberPointBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberPointBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberNo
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
        Public ReadOnly Property AcTermIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTermID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSalesmanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSalesmanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingTel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingTel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingFax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingFax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingFax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingFax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingPostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingContact1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingContact1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingContact2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingContact2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingHomePageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingHomePage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCustomerNickNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerNickName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowExceedCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowExceedCreditLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowExceedCreditTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowExceedCreditTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalCreditLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalBalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalBalanceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LongestOutstandingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongestOutstandingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LongestOustandingDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongestOustandingDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsExceedCreditTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsExceedCreditTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsExceedCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsExceedCreditLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TermDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcTermDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTermDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSalesmanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSalesmanName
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
        Public ReadOnly Property SSTExemptionCertNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSTExemptionCertNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MobileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowPrintStatementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowPrintStatement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusUDGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusUDGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusGroupDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusUDGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusUDGroupDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcCustomerRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcCustomerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCustomerRowChanging As Acvw_popAcCustomerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCustomerRowChanged As Acvw_popAcCustomerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCustomerRowDeleting As Acvw_popAcCustomerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcCustomerRowDeleted As Acvw_popAcCustomerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcCustomerRow(ByVal row As Acvw_popAcCustomerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcCustomerRow(ByVal AcCustomerID As String, ByVal AcCustomerName As String, ByVal IsMember As String, ByVal MemberPointBalance As Decimal, ByVal MemberNo As String, ByVal AcCurrencyID As String, ByVal AcTermID As String, ByVal AcSalesmanID As String, ByVal BillingAddress1 As String, ByVal BillingAddress2 As String, ByVal BillingAddress3 As String, ByVal BillingAddress4 As String, ByVal BillingTel1 As String, ByVal BillingTel2 As String, ByVal BillingFax1 As String, ByVal BillingFax2 As String, ByVal BillingPostalCode As String, ByVal BillingContact1 As String, ByVal BillingContact2 As String, ByVal BillingEmail As String, ByVal BillingHomePage As String, ByVal AcCustomerNickName As String, ByVal IsAllowExceedCreditLimit As String, ByVal IsAllowExceedCreditTerm As String, ByVal LocalCreditLimit As Decimal, ByVal LocalBalanceAmount As Decimal, ByVal LongestOutstandingDate As Date, ByVal LongestOustandingDays As Integer, ByVal IsExceedCreditTerm As String, ByVal IsExceedCreditLimit As String, ByVal TermDays As Integer, ByVal AcTermDesc As String, ByVal AcSalesmanName As String, ByVal CurrencyRate As Decimal, ByVal SSTExemptionCertNumber As String, ByVal MobileNo As String, ByVal IsAllowPrintStatement As String, ByVal AcCusGroupID As String, ByVal AcCusUDGroupID As String, ByVal AcCusGroupDesc As String, ByVal AcCusUDGroupDesc As String) As Acvw_popAcCustomerRow
            Dim rowAcvw_popAcCustomerRow As Acvw_popAcCustomerRow = CType(Me.NewRow,Acvw_popAcCustomerRow)
            Dim columnValuesArray() As Object = New Object() {AcCustomerID, AcCustomerName, IsMember, MemberPointBalance, MemberNo, AcCurrencyID, AcTermID, AcSalesmanID, BillingAddress1, BillingAddress2, BillingAddress3, BillingAddress4, BillingTel1, BillingTel2, BillingFax1, BillingFax2, BillingPostalCode, BillingContact1, BillingContact2, BillingEmail, BillingHomePage, AcCustomerNickName, IsAllowExceedCreditLimit, IsAllowExceedCreditTerm, LocalCreditLimit, LocalBalanceAmount, LongestOutstandingDate, LongestOustandingDays, IsExceedCreditTerm, IsExceedCreditLimit, TermDays, AcTermDesc, AcSalesmanName, CurrencyRate, SSTExemptionCertNumber, MobileNo, IsAllowPrintStatement, AcCusGroupID, AcCusUDGroupID, AcCusGroupDesc, AcCusUDGroupDesc}
            rowAcvw_popAcCustomerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcCustomerRow)
            Return rowAcvw_popAcCustomerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCustomerID(ByVal AcCustomerID As String) As Acvw_popAcCustomerRow
            Return CType(Me.Rows.Find(New Object() {AcCustomerID}),Acvw_popAcCustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcCustomerDataTable = CType(MyBase.Clone,Acvw_popAcCustomerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcCustomerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnIsMember = MyBase.Columns("IsMember")
            Me.columnMemberPointBalance = MyBase.Columns("MemberPointBalance")
            Me.columnMemberNo = MyBase.Columns("MemberNo")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnAcTermID = MyBase.Columns("AcTermID")
            Me.columnAcSalesmanID = MyBase.Columns("AcSalesmanID")
            Me.columnBillingAddress1 = MyBase.Columns("BillingAddress1")
            Me.columnBillingAddress2 = MyBase.Columns("BillingAddress2")
            Me.columnBillingAddress3 = MyBase.Columns("BillingAddress3")
            Me.columnBillingAddress4 = MyBase.Columns("BillingAddress4")
            Me.columnBillingTel1 = MyBase.Columns("BillingTel1")
            Me.columnBillingTel2 = MyBase.Columns("BillingTel2")
            Me.columnBillingFax1 = MyBase.Columns("BillingFax1")
            Me.columnBillingFax2 = MyBase.Columns("BillingFax2")
            Me.columnBillingPostalCode = MyBase.Columns("BillingPostalCode")
            Me.columnBillingContact1 = MyBase.Columns("BillingContact1")
            Me.columnBillingContact2 = MyBase.Columns("BillingContact2")
            Me.columnBillingEmail = MyBase.Columns("BillingEmail")
            Me.columnBillingHomePage = MyBase.Columns("BillingHomePage")
            Me.columnAcCustomerNickName = MyBase.Columns("AcCustomerNickName")
            Me.columnIsAllowExceedCreditLimit = MyBase.Columns("IsAllowExceedCreditLimit")
            Me.columnIsAllowExceedCreditTerm = MyBase.Columns("IsAllowExceedCreditTerm")
            Me.columnLocalCreditLimit = MyBase.Columns("LocalCreditLimit")
            Me.columnLocalBalanceAmount = MyBase.Columns("LocalBalanceAmount")
            Me.columnLongestOutstandingDate = MyBase.Columns("LongestOutstandingDate")
            Me.columnLongestOustandingDays = MyBase.Columns("LongestOustandingDays")
            Me.columnIsExceedCreditTerm = MyBase.Columns("IsExceedCreditTerm")
            Me.columnIsExceedCreditLimit = MyBase.Columns("IsExceedCreditLimit")
            Me.columnTermDays = MyBase.Columns("TermDays")
            Me.columnAcTermDesc = MyBase.Columns("AcTermDesc")
            Me.columnAcSalesmanName = MyBase.Columns("AcSalesmanName")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnSSTExemptionCertNumber = MyBase.Columns("SSTExemptionCertNumber")
            Me.columnMobileNo = MyBase.Columns("MobileNo")
            Me.columnIsAllowPrintStatement = MyBase.Columns("IsAllowPrintStatement")
            Me.columnAcCusGroupID = MyBase.Columns("AcCusGroupID")
            Me.columnAcCusUDGroupID = MyBase.Columns("AcCusUDGroupID")
            Me.columnAcCusGroupDesc = MyBase.Columns("AcCusGroupDesc")
            Me.columnAcCusUDGroupDesc = MyBase.Columns("AcCusUDGroupDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnIsMember = New Global.System.Data.DataColumn("IsMember", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMember)
            Me.columnMemberPointBalance = New Global.System.Data.DataColumn("MemberPointBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberPointBalance)
            Me.columnMemberNo = New Global.System.Data.DataColumn("MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberNo)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnAcSalesmanID = New Global.System.Data.DataColumn("AcSalesmanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanID)
            Me.columnBillingAddress1 = New Global.System.Data.DataColumn("BillingAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress1)
            Me.columnBillingAddress2 = New Global.System.Data.DataColumn("BillingAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress2)
            Me.columnBillingAddress3 = New Global.System.Data.DataColumn("BillingAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress3)
            Me.columnBillingAddress4 = New Global.System.Data.DataColumn("BillingAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress4)
            Me.columnBillingTel1 = New Global.System.Data.DataColumn("BillingTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel1)
            Me.columnBillingTel2 = New Global.System.Data.DataColumn("BillingTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel2)
            Me.columnBillingFax1 = New Global.System.Data.DataColumn("BillingFax1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax1)
            Me.columnBillingFax2 = New Global.System.Data.DataColumn("BillingFax2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax2)
            Me.columnBillingPostalCode = New Global.System.Data.DataColumn("BillingPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingPostalCode)
            Me.columnBillingContact1 = New Global.System.Data.DataColumn("BillingContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact1)
            Me.columnBillingContact2 = New Global.System.Data.DataColumn("BillingContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact2)
            Me.columnBillingEmail = New Global.System.Data.DataColumn("BillingEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingEmail)
            Me.columnBillingHomePage = New Global.System.Data.DataColumn("BillingHomePage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingHomePage)
            Me.columnAcCustomerNickName = New Global.System.Data.DataColumn("AcCustomerNickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerNickName)
            Me.columnIsAllowExceedCreditLimit = New Global.System.Data.DataColumn("IsAllowExceedCreditLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditLimit)
            Me.columnIsAllowExceedCreditTerm = New Global.System.Data.DataColumn("IsAllowExceedCreditTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditTerm)
            Me.columnLocalCreditLimit = New Global.System.Data.DataColumn("LocalCreditLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalCreditLimit)
            Me.columnLocalBalanceAmount = New Global.System.Data.DataColumn("LocalBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalBalanceAmount)
            Me.columnLongestOutstandingDate = New Global.System.Data.DataColumn("LongestOutstandingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongestOutstandingDate)
            Me.columnLongestOustandingDays = New Global.System.Data.DataColumn("LongestOustandingDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongestOustandingDays)
            Me.columnIsExceedCreditTerm = New Global.System.Data.DataColumn("IsExceedCreditTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExceedCreditTerm)
            Me.columnIsExceedCreditLimit = New Global.System.Data.DataColumn("IsExceedCreditLimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExceedCreditLimit)
            Me.columnTermDays = New Global.System.Data.DataColumn("TermDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermDays)
            Me.columnAcTermDesc = New Global.System.Data.DataColumn("AcTermDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnAcSalesmanName = New Global.System.Data.DataColumn("AcSalesmanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanName)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnSSTExemptionCertNumber = New Global.System.Data.DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnMobileNo = New Global.System.Data.DataColumn("MobileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileNo)
            Me.columnIsAllowPrintStatement = New Global.System.Data.DataColumn("IsAllowPrintStatement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowPrintStatement)
            Me.columnAcCusGroupID = New Global.System.Data.DataColumn("AcCusGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusGroupID)
            Me.columnAcCusUDGroupID = New Global.System.Data.DataColumn("AcCusUDGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusUDGroupID)
            Me.columnAcCusGroupDesc = New Global.System.Data.DataColumn("AcCusGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusGroupDesc)
            Me.columnAcCusUDGroupDesc = New Global.System.Data.DataColumn("AcCusUDGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusUDGroupDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcCustomer", New Global.System.Data.DataColumn() {Me.columnAcCustomerID}, true))
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Unique = true
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcCustomerName.AllowDBNull = false
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnIsMember.AllowDBNull = false
            Me.columnIsMember.MaxLength = 1
            Me.columnMemberPointBalance.AllowDBNull = false
            Me.columnMemberNo.MaxLength = 100
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.MaxLength = 20
            Me.columnAcSalesmanID.AllowDBNull = false
            Me.columnAcSalesmanID.MaxLength = 20
            Me.columnBillingAddress1.MaxLength = 100
            Me.columnBillingAddress2.MaxLength = 100
            Me.columnBillingAddress3.MaxLength = 100
            Me.columnBillingAddress4.MaxLength = 100
            Me.columnBillingTel1.MaxLength = 100
            Me.columnBillingTel2.MaxLength = 100
            Me.columnBillingFax1.MaxLength = 100
            Me.columnBillingFax2.MaxLength = 100
            Me.columnBillingPostalCode.MaxLength = 10
            Me.columnBillingContact1.MaxLength = 100
            Me.columnBillingContact2.MaxLength = 100
            Me.columnBillingEmail.MaxLength = 100
            Me.columnBillingHomePage.MaxLength = 100
            Me.columnAcCustomerNickName.MaxLength = 100
            Me.columnIsAllowExceedCreditLimit.AllowDBNull = false
            Me.columnIsAllowExceedCreditLimit.MaxLength = 1
            Me.columnIsAllowExceedCreditTerm.AllowDBNull = false
            Me.columnIsAllowExceedCreditTerm.MaxLength = 1
            Me.columnLocalCreditLimit.AllowDBNull = false
            Me.columnLocalBalanceAmount.AllowDBNull = false
            Me.columnLongestOutstandingDate.AllowDBNull = false
            Me.columnIsExceedCreditTerm.AllowDBNull = false
            Me.columnIsExceedCreditTerm.MaxLength = 1
            Me.columnIsExceedCreditLimit.AllowDBNull = false
            Me.columnIsExceedCreditLimit.MaxLength = 1
            Me.columnTermDays.AllowDBNull = false
            Me.columnAcTermDesc.AllowDBNull = false
            Me.columnAcTermDesc.MaxLength = 100
            Me.columnAcSalesmanName.AllowDBNull = false
            Me.columnAcSalesmanName.MaxLength = 100
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            Me.columnMobileNo.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcCustomerRow() As Acvw_popAcCustomerRow
            Return CType(Me.NewRow,Acvw_popAcCustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcCustomerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcCustomerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcCustomerRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCustomerRowChanged(Me, New Acvw_popAcCustomerRowChangeEvent(CType(e.Row,Acvw_popAcCustomerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcCustomerRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCustomerRowChanging(Me, New Acvw_popAcCustomerRowChangeEvent(CType(e.Row,Acvw_popAcCustomerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcCustomerRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCustomerRowDeleted(Me, New Acvw_popAcCustomerRowChangeEvent(CType(e.Row,Acvw_popAcCustomerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcCustomerRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCustomerRowDeleting(Me, New Acvw_popAcCustomerRowChangeEvent(CType(e.Row,Acvw_popAcCustomerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcCustomerRow(ByVal row As Acvw_popAcCustomerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims30700PopAcCustomerDM = New ims30700PopAcCustomerDM()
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
            attribute2.FixedValue = "Acvw_popAcCustomerDataTable"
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
    Partial Public Class Acvw_popAcCustomerRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcCustomer As Acvw_popAcCustomerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcCustomer = CType(Me.Table,Acvw_popAcCustomerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.AcCustomerIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerName() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.AcCustomerNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMember() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.IsMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.IsMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberPointBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.MemberPointBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.MemberPointBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.MemberNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberNo' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.MemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTermID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.AcTermIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcTermIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.AcSalesmanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcSalesmanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress1' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress2' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingAddress3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress3' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingAddress3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingAddress4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingAddress4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAddress4' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingAddress4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingTel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingTel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTel1' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingTel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingTel2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingTel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTel2' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingTel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingFax1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingFax1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingFax1' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingFax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingFax2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingFax2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingFax2' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingFax2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingPostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingPostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingPostalCode' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingPostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingContact1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingContact1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingContact1' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingContact1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingContact2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingContact2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingContact2' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingContact2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingEmail' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillingHomePage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.BillingHomePageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingHomePage' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.BillingHomePageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerNickName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.AcCustomerNickNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCustomerNickName' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCustomerNickNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditLimit() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.IsAllowExceedCreditLimitColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.IsAllowExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditTerm() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.IsAllowExceedCreditTermColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.IsAllowExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalCreditLimit() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.LocalCreditLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.LocalCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalBalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.LocalBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.LocalBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOutstandingDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.LongestOutstandingDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.LongestOutstandingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOustandingDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.LongestOustandingDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongestOustandingDays' in table 'Acvw_popAcCustomer' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.LongestOustandingDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditTerm() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.IsExceedCreditTermColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.IsExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditLimit() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.IsExceedCreditLimitColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.IsExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TermDays() As Integer
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.TermDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.TermDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTermDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.AcTermDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcTermDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanName() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.AcSalesmanNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcSalesmanNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCustomer.CurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'Acvw_popAcCustomer' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MobileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.MobileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileNo' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.MobileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowPrintStatement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.IsAllowPrintStatementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowPrintStatement' in table 'Acvw_popAcCustomer' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.IsAllowPrintStatementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.AcCusGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusGroupID' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCusGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusUDGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.AcCusUDGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusUDGroupID' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCusUDGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusGroupDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.AcCusGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusGroupDesc' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCusGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusUDGroupDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCustomer.AcCusUDGroupDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCusUDGroupDesc' in table 'Acvw_popAcCustomer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCustomer.AcCusUDGroupDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMemberNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.MemberNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMemberNoNull()
            Me(Me.tableAcvw_popAcCustomer.MemberNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingAddress1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingAddress1Null()
            Me(Me.tableAcvw_popAcCustomer.BillingAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingAddress2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingAddress2Null()
            Me(Me.tableAcvw_popAcCustomer.BillingAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingAddress3Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingAddress3Null()
            Me(Me.tableAcvw_popAcCustomer.BillingAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingAddress4Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingAddress4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingAddress4Null()
            Me(Me.tableAcvw_popAcCustomer.BillingAddress4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingTel1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingTel1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingTel1Null()
            Me(Me.tableAcvw_popAcCustomer.BillingTel1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingTel2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingTel2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingTel2Null()
            Me(Me.tableAcvw_popAcCustomer.BillingTel2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingFax1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingFax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingFax1Null()
            Me(Me.tableAcvw_popAcCustomer.BillingFax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingFax2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingFax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingFax2Null()
            Me(Me.tableAcvw_popAcCustomer.BillingFax2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingPostalCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingPostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingPostalCodeNull()
            Me(Me.tableAcvw_popAcCustomer.BillingPostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingContact1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingContact1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingContact1Null()
            Me(Me.tableAcvw_popAcCustomer.BillingContact1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingContact2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingContact2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingContact2Null()
            Me(Me.tableAcvw_popAcCustomer.BillingContact2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingEmailNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingEmailNull()
            Me(Me.tableAcvw_popAcCustomer.BillingEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillingHomePageNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.BillingHomePageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillingHomePageNull()
            Me(Me.tableAcvw_popAcCustomer.BillingHomePageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCustomerNickNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.AcCustomerNickNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCustomerNickNameNull()
            Me(Me.tableAcvw_popAcCustomer.AcCustomerNickNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLongestOustandingDaysNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.LongestOustandingDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLongestOustandingDaysNull()
            Me(Me.tableAcvw_popAcCustomer.LongestOustandingDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSSTExemptionCertNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.SSTExemptionCertNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSSTExemptionCertNumberNull()
            Me(Me.tableAcvw_popAcCustomer.SSTExemptionCertNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMobileNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.MobileNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMobileNoNull()
            Me(Me.tableAcvw_popAcCustomer.MobileNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAllowPrintStatementNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.IsAllowPrintStatementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAllowPrintStatementNull()
            Me(Me.tableAcvw_popAcCustomer.IsAllowPrintStatementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.AcCusGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusGroupIDNull()
            Me(Me.tableAcvw_popAcCustomer.AcCusGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusUDGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.AcCusUDGroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusUDGroupIDNull()
            Me(Me.tableAcvw_popAcCustomer.AcCusUDGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusGroupDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.AcCusGroupDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusGroupDescNull()
            Me(Me.tableAcvw_popAcCustomer.AcCusGroupDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCusUDGroupDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCustomer.AcCusUDGroupDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCusUDGroupDescNull()
            Me(Me.tableAcvw_popAcCustomer.AcCusUDGroupDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcCustomerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcCustomerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcCustomerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcCustomerRow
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

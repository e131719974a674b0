Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcSupPurchaseOrderMOutstandingListForGRR")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable(ds.Tables("Acvw_popAcSupPurchaseOrderMOutstandingListForGRR")))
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
    Public ReadOnly Property Acvw_popAcSupPurchaseOrderMOutstandingListForGRR() As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable
        Get
            Return Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR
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
        Dim cln As ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM = CType(MyBase.Clone,ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM)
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
            If (Not (ds.Tables("Acvw_popAcSupPurchaseOrderMOutstandingListForGRR")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable(ds.Tables("Acvw_popAcSupPurchaseOrderMOutstandingListForGRR")))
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
        Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR = CType(MyBase.Tables("Acvw_popAcSupPurchaseOrderMOutstandingListForGRR"),Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR) Is Nothing) Then
                Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR = New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcSupPurchaseOrderMOutstandingListForGRR() As Boolean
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
        Dim ds As ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM = New ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM()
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
    Public Delegate Sub Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
        
        Private columnAcSupPurchaseOrderMID As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnTotalMatchAmount As Global.System.Data.DataColumn
        
        Private columnBalanceAmount As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDeliveryDate As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentID As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnIsOutstanding As Global.System.Data.DataColumn
        
        Private columnIsOutstandingGoodsReceiveRecord As Global.System.Data.DataColumn
        
        Private columnPurchaseOrderExpiryDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcSupPurchaseOrderMOutstandingListForGRR"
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
        Public ReadOnly Property AcSupPurchaseOrderMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupPurchaseOrderMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentFinalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentFinalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalMatchAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMatchAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceAmount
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
        Public ReadOnly Property DeliveryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryDate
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
        Public ReadOnly Property AcSupplierNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierName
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
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockDepartmentID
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
        Public ReadOnly Property IsOutstandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOutstanding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsOutstandingGoodsReceiveRecordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOutstandingGoodsReceiveRecord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseOrderExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseOrderExpiryDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChanging As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChanged As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowDeleting As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowDeleted As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow(ByVal row As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow(ByVal AcSupPurchaseOrderMID As String, ByVal DocumentFinalAmount As Decimal, ByVal TotalMatchAmount As Decimal, ByVal BalanceAmount As Decimal, ByVal DocumentDate As Date, ByVal DeliveryDate As Date, ByVal AcSupplierID As String, ByVal AcSupplierName As String, ByVal AcCompanyID As String, ByVal AcLocationID As String, ByVal AcLocationDesc As String, ByVal AcStockDepartmentID As String, ByVal RefDocumentNo As String, ByVal DocumentRemark As String, ByVal IsOutstanding As String, ByVal IsOutstandingGoodsReceiveRecord As String, ByVal PurchaseOrderExpiryDate As Date) As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow
            Dim rowAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow = CType(Me.NewRow,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
            Dim columnValuesArray() As Object = New Object() {AcSupPurchaseOrderMID, DocumentFinalAmount, TotalMatchAmount, BalanceAmount, DocumentDate, DeliveryDate, AcSupplierID, AcSupplierName, AcCompanyID, AcLocationID, AcLocationDesc, AcStockDepartmentID, RefDocumentNo, DocumentRemark, IsOutstanding, IsOutstandingGoodsReceiveRecord, PurchaseOrderExpiryDate}
            rowAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
            Return rowAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable = CType(MyBase.Clone,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupPurchaseOrderMID = MyBase.Columns("AcSupPurchaseOrderMID")
            Me.columnDocumentFinalAmount = MyBase.Columns("DocumentFinalAmount")
            Me.columnTotalMatchAmount = MyBase.Columns("TotalMatchAmount")
            Me.columnBalanceAmount = MyBase.Columns("BalanceAmount")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDeliveryDate = MyBase.Columns("DeliveryDate")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnIsOutstanding = MyBase.Columns("IsOutstanding")
            Me.columnIsOutstandingGoodsReceiveRecord = MyBase.Columns("IsOutstandingGoodsReceiveRecord")
            Me.columnPurchaseOrderExpiryDate = MyBase.Columns("PurchaseOrderExpiryDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupPurchaseOrderMID = New Global.System.Data.DataColumn("AcSupPurchaseOrderMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupPurchaseOrderMID)
            Me.columnDocumentFinalAmount = New Global.System.Data.DataColumn("DocumentFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentFinalAmount)
            Me.columnTotalMatchAmount = New Global.System.Data.DataColumn("TotalMatchAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMatchAmount)
            Me.columnBalanceAmount = New Global.System.Data.DataColumn("BalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceAmount)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDeliveryDate = New Global.System.Data.DataColumn("DeliveryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryDate)
            Me.columnAcSupplierID = New Global.System.Data.DataColumn("AcSupplierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierID)
            Me.columnAcSupplierName = New Global.System.Data.DataColumn("AcSupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierName)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcStockDepartmentID = New Global.System.Data.DataColumn("AcStockDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentID)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnIsOutstanding = New Global.System.Data.DataColumn("IsOutstanding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOutstanding)
            Me.columnIsOutstandingGoodsReceiveRecord = New Global.System.Data.DataColumn("IsOutstandingGoodsReceiveRecord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOutstandingGoodsReceiveRecord)
            Me.columnPurchaseOrderExpiryDate = New Global.System.Data.DataColumn("PurchaseOrderExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseOrderExpiryDate)
            Me.columnAcSupPurchaseOrderMID.Caption = "Purchase Order Number"
            Me.columnAcSupPurchaseOrderMID.MaxLength = 20
            Me.columnDocumentFinalAmount.Caption = "Document Final Amount"
            Me.columnTotalMatchAmount.AllowDBNull = false
            Me.columnTotalMatchAmount.Caption = "Total Match Amount"
            Me.columnTotalMatchAmount.DefaultValue = CType(0,Decimal)
            Me.columnBalanceAmount.AllowDBNull = false
            Me.columnBalanceAmount.Caption = "Balance Amount"
            Me.columnBalanceAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDeliveryDate.Caption = "Delivery Date"
            Me.columnAcSupplierID.Caption = "Supplier ID"
            Me.columnAcSupplierName.Caption = "Supplier Name"
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcStockDepartmentID.Caption = "Stock Department ID"
            Me.columnRefDocumentNo.Caption = "Reference Number"
            Me.columnDocumentRemark.Caption = "Document Remark"
            Me.columnIsOutstanding.Caption = "Is Outstanding"
            Me.columnIsOutstandingGoodsReceiveRecord.Caption = "Is Outstanding (Goods Receive Record)"
            Me.columnPurchaseOrderExpiryDate.Caption = "Expiry Date"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow() As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow
            Return CType(Me.NewRow,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChanged(Me, New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEvent(CType(e.Row,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChanging(Me, New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEvent(CType(e.Row,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowDeleted(Me, New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEvent(CType(e.Row,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowDeleting(Me, New Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEvent(CType(e.Row,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcSupPurchaseOrderMOutstandingListForGRRRow(ByVal row As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM = New ims32830PopAcSupPurchaseOrderMOutstandingListForGRRDM()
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
            attribute2.FixedValue = "Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable"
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
    Public Class Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR = CType(Me.Table,Acvw_popAcSupPurchaseOrderMOutstandingListForGRRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPurchaseOrderMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupPurchaseOrderMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupPurchaseOrderMID' in table 'Acvw_popAcSupPurchaseOrderMOutst"& _ 
                            "andingListForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupPurchaseOrderMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentFinalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentFinalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentFinalAmount' in table 'Acvw_popAcSupPurchaseOrderMOutstand"& _ 
                            "ingListForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentFinalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalMatchAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.TotalMatchAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.TotalMatchAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.BalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.BalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentDate' in table 'Acvw_popAcSupPurchaseOrderMOutstandingList"& _ 
                            "ForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeliveryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DeliveryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliveryDate' in table 'Acvw_popAcSupPurchaseOrderMOutstandingList"& _ 
                            "ForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DeliveryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupplierID' in table 'Acvw_popAcSupPurchaseOrderMOutstandingLi"& _ 
                            "stForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupplierName' in table 'Acvw_popAcSupPurchaseOrderMOutstandingL"& _ 
                            "istForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'Acvw_popAcSupPurchaseOrderMOutstandingListF"& _ 
                            "orGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationID' in table 'Acvw_popAcSupPurchaseOrderMOutstandingList"& _ 
                            "ForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'Acvw_popAcSupPurchaseOrderMOutstanding"& _ 
                            "ListForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockDepartmentID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcStockDepartmentIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockDepartmentID' in table 'Acvw_popAcSupPurchaseOrderMOutstan"& _ 
                            "dingListForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcStockDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'Acvw_popAcSupPurchaseOrderMOutstandingLi"& _ 
                            "stForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.RefDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'Acvw_popAcSupPurchaseOrderMOutstandingLi"& _ 
                            "stForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsOutstanding() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOutstanding' in table 'Acvw_popAcSupPurchaseOrderMOutstandingLi"& _ 
                            "stForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsOutstandingGoodsReceiveRecord() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingGoodsReceiveRecordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOutstandingGoodsReceiveRecord' in table 'Acvw_popAcSupPurchase"& _ 
                            "OrderMOutstandingListForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingGoodsReceiveRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseOrderExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.PurchaseOrderExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseOrderExpiryDate' in table 'Acvw_popAcSupPurchaseOrderMOut"& _ 
                            "standingListForGRR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.PurchaseOrderExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupPurchaseOrderMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupPurchaseOrderMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupPurchaseOrderMIDNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupPurchaseOrderMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentFinalAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentFinalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentFinalAmountNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentFinalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentDateNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDeliveryDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DeliveryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDeliveryDateNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DeliveryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupplierIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupplierIDNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupplierNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupplierNameNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcSupplierNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcCompanyIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyIDNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationIDNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationDescNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcLocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockDepartmentIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcStockDepartmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockDepartmentIDNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.AcStockDepartmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsOutstandingNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsOutstandingNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsOutstandingGoodsReceiveRecordNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingGoodsReceiveRecordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsOutstandingGoodsReceiveRecordNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.IsOutstandingGoodsReceiveRecordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseOrderExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.PurchaseOrderExpiryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseOrderExpiryDateNull()
            Me(Me.tableAcvw_popAcSupPurchaseOrderMOutstandingListForGRR.PurchaseOrderExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcSupPurchaseOrderMOutstandingListForGRRRow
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

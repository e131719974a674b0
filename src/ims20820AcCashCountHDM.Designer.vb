Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20820AcCashCountHDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims20820AcCashCountHDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCashCountD As AcCashCountDDataTable
    
    Private tableAcCashCountH As AcCashCountHDataTable
    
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
            If (Not (ds.Tables("AcCashCountD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCashCountDDataTable(ds.Tables("AcCashCountD")))
            End If
            If (Not (ds.Tables("AcCashCountH")) Is Nothing) Then
                MyBase.Tables.Add(New AcCashCountHDataTable(ds.Tables("AcCashCountH")))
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
    Public ReadOnly Property AcCashCountD() As AcCashCountDDataTable
        Get
            Return Me.tableAcCashCountD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCashCountH() As AcCashCountHDataTable
        Get
            Return Me.tableAcCashCountH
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
        Dim cln As ims20820AcCashCountHDM = CType(MyBase.Clone,ims20820AcCashCountHDM)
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
            If (Not (ds.Tables("AcCashCountD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCashCountDDataTable(ds.Tables("AcCashCountD")))
            End If
            If (Not (ds.Tables("AcCashCountH")) Is Nothing) Then
                MyBase.Tables.Add(New AcCashCountHDataTable(ds.Tables("AcCashCountH")))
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
        Me.tableAcCashCountD = CType(MyBase.Tables("AcCashCountD"),AcCashCountDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCashCountD) Is Nothing) Then
                Me.tableAcCashCountD.InitVars
            End If
        End If
        Me.tableAcCashCountH = CType(MyBase.Tables("AcCashCountH"),AcCashCountHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCashCountH) Is Nothing) Then
                Me.tableAcCashCountH.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20820AcCashCountHDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCashCountD = New AcCashCountDDataTable()
        MyBase.Tables.Add(Me.tableAcCashCountD)
        Me.tableAcCashCountH = New AcCashCountHDataTable()
        MyBase.Tables.Add(Me.tableAcCashCountH)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCashCountD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCashCountH() As Boolean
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
        Dim ds As ims20820AcCashCountHDM = New ims20820AcCashCountHDM()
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
    Public Delegate Sub AcCashCountDRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCashCountDRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcCashCountHRowChangeEventHandler(ByVal sender As Object, ByVal e As AcCashCountHRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AcCashCountDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCashCountDRow)
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnQtyValue As Global.System.Data.DataColumn
        
        Private columnOriginalQty As Global.System.Data.DataColumn
        
        Private columnOriginalQtyValue As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCashCountD"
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
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalQtyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalQtyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCashCountDRow
            Get
                Return CType(Me.Rows(index),AcCashCountDRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountDRowChanging As AcCashCountDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountDRowChanged As AcCashCountDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountDRowDeleting As AcCashCountDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountDRowDeleted As AcCashCountDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCashCountDRow(ByVal row As AcCashCountDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCashCountDRow(ByVal AcLocationID As String, ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal Code As String, ByVal Description As String, ByVal Value As Decimal, ByVal Qty As Decimal, ByVal QtyValue As Decimal, ByVal OriginalQty As Decimal, ByVal OriginalQtyValue As Decimal, ByVal PaymentType As String) As AcCashCountDRow
            Dim rowAcCashCountDRow As AcCashCountDRow = CType(Me.NewRow,AcCashCountDRow)
            Dim columnValuesArray() As Object = New Object() {AcLocationID, DocumentNo, ItemNo, Code, Description, Value, Qty, QtyValue, OriginalQty, OriginalQtyValue, PaymentType}
            rowAcCashCountDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCashCountDRow)
            Return rowAcCashCountDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcLocationIDDocumentNoItemNo(ByVal AcLocationID As String, ByVal DocumentNo As String, ByVal ItemNo As Integer) As AcCashCountDRow
            Return CType(Me.Rows.Find(New Object() {AcLocationID, DocumentNo, ItemNo}),AcCashCountDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCashCountDDataTable = CType(MyBase.Clone,AcCashCountDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCashCountDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnQtyValue = MyBase.Columns("QtyValue")
            Me.columnOriginalQty = MyBase.Columns("OriginalQty")
            Me.columnOriginalQtyValue = MyBase.Columns("OriginalQtyValue")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnQtyValue = New Global.System.Data.DataColumn("QtyValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyValue)
            Me.columnOriginalQty = New Global.System.Data.DataColumn("OriginalQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalQty)
            Me.columnOriginalQtyValue = New Global.System.Data.DataColumn("OriginalQtyValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalQtyValue)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCashCountD", New Global.System.Data.DataColumn() {Me.columnAcLocationID, Me.columnDocumentNo, Me.columnItemNo}, true))
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Caption = "Document No"
            Me.columnDocumentNo.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item No"
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Caption = "Payment Code"
            Me.columnCode.MaxLength = 10
            Me.columnDescription.MaxLength = 50
            Me.columnValue.AllowDBNull = false
            Me.columnValue.Caption = "Unit"
            Me.columnQty.AllowDBNull = false
            Me.columnQty.Caption = "Qty//Value"
            Me.columnQtyValue.AllowDBNull = false
            Me.columnQtyValue.Caption = "Amount"
            Me.columnOriginalQty.Caption = "Original Qty//Value"
            Me.columnOriginalQtyValue.Caption = "Original Amount"
            Me.columnPaymentType.Caption = "Payment Type"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCashCountDRow() As AcCashCountDRow
            Return CType(Me.NewRow,AcCashCountDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCashCountDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCashCountDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCashCountDRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCashCountDRowChanged(Me, New AcCashCountDRowChangeEvent(CType(e.Row,AcCashCountDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCashCountDRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCashCountDRowChanging(Me, New AcCashCountDRowChangeEvent(CType(e.Row,AcCashCountDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCashCountDRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCashCountDRowDeleted(Me, New AcCashCountDRowChangeEvent(CType(e.Row,AcCashCountDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCashCountDRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCashCountDRowDeleting(Me, New AcCashCountDRowChangeEvent(CType(e.Row,AcCashCountDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCashCountDRow(ByVal row As AcCashCountDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20820AcCashCountHDM = New ims20820AcCashCountHDM()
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
            attribute2.FixedValue = "AcCashCountDDataTable"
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
    Public Class AcCashCountHDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCashCountHRow)
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnAcPersonalID As Global.System.Data.DataColumn
        
        Private columnAcTerminalID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentTime As Global.System.Data.DataColumn
        
        Private columnStartDateTime As Global.System.Data.DataColumn
        
        Private columnEndDateTime As Global.System.Data.DataColumn
        
        Private columnCountCashAmount As Global.System.Data.DataColumn
        
        Private columnCountCardAmount As Global.System.Data.DataColumn
        
        Private columnCountOtherAmount As Global.System.Data.DataColumn
        
        Private columnCountTotalAmount As Global.System.Data.DataColumn
        
        Private columnReceivedOpeningAmount As Global.System.Data.DataColumn
        
        Private columnReceivedCashIn As Global.System.Data.DataColumn
        
        Private columnReceivedCashOut As Global.System.Data.DataColumn
        
        Private columnReceivedCashAmount As Global.System.Data.DataColumn
        
        Private columnReceivedDepositCashAmount As Global.System.Data.DataColumn
        
        Private columnReceivedCashCollect As Global.System.Data.DataColumn
        
        Private columnReceivedCardAmount As Global.System.Data.DataColumn
        
        Private columnReceivedDepositCardAmount As Global.System.Data.DataColumn
        
        Private columnReceivedCardCollect As Global.System.Data.DataColumn
        
        Private columnReceivedOtherAmount As Global.System.Data.DataColumn
        
        Private columnReceivedDepositOtherAmount As Global.System.Data.DataColumn
        
        Private columnReceivedOtherCollect As Global.System.Data.DataColumn
        
        Private columnReceivedTotalSalesAmount As Global.System.Data.DataColumn
        
        Private columnReceivedCentBalance As Global.System.Data.DataColumn
        
        Private columnReceivedBankChargeCard As Global.System.Data.DataColumn
        
        Private columnReceivedBankChargeCash As Global.System.Data.DataColumn
        
        Private columnReceivedNetTotalAmount As Global.System.Data.DataColumn
        
        Private columnReceivedBalanceAmount As Global.System.Data.DataColumn
        
        Private columnReceivedPreviousDepositAmount As Global.System.Data.DataColumn
        
        Private columnIsCashCountVoid As Global.System.Data.DataColumn
        
        Private columnIsCashCountClosed As Global.System.Data.DataColumn
        
        Private columnCashCountType As Global.System.Data.DataColumn
        
        Private columnCashCountDefaultType As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnOriginalCountCashAmount As Global.System.Data.DataColumn
        
        Private columnOriginalCountCardAmount As Global.System.Data.DataColumn
        
        Private columnOriginalCountOtherAmount As Global.System.Data.DataColumn
        
        Private columnOriginalCountTotalAmount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCashCountH"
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
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPersonalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPersonalID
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
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StartDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EndDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountCashAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountCashAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountCardAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountCardAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountOtherAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountOtherAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountTotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountTotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedOpeningAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedOpeningAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedCashInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedCashIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedCashOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedCashOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedCashAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedCashAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedDepositCashAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedDepositCashAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedCashCollectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedCashCollect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedCardAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedCardAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedDepositCardAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedDepositCardAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedCardCollectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedCardCollect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedOtherAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedOtherAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedDepositOtherAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedDepositOtherAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedOtherCollectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedOtherCollect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedTotalSalesAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedTotalSalesAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedCentBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedCentBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedBankChargeCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedBankChargeCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedBankChargeCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedBankChargeCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedNetTotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedNetTotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedBalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedBalanceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceivedPreviousDepositAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedPreviousDepositAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCashCountVoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCashCountVoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCashCountClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCashCountClosed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashCountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashCountType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashCountDefaultTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashCountDefaultType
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
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalCountCashAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalCountCashAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalCountCardAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalCountCardAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalCountOtherAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalCountOtherAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginalCountTotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalCountTotalAmount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCashCountHRow
            Get
                Return CType(Me.Rows(index),AcCashCountHRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountHRowChanging As AcCashCountHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountHRowChanged As AcCashCountHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountHRowDeleting As AcCashCountHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCashCountHRowDeleted As AcCashCountHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCashCountHRow(ByVal row As AcCashCountHRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCashCountHRow( _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentNo As String,  _
                    ByVal AcPersonalID As String,  _
                    ByVal AcTerminalID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentTime As Date,  _
                    ByVal StartDateTime As Date,  _
                    ByVal EndDateTime As Date,  _
                    ByVal CountCashAmount As Decimal,  _
                    ByVal CountCardAmount As Decimal,  _
                    ByVal CountOtherAmount As Decimal,  _
                    ByVal CountTotalAmount As Decimal,  _
                    ByVal ReceivedOpeningAmount As Decimal,  _
                    ByVal ReceivedCashIn As Decimal,  _
                    ByVal ReceivedCashOut As Decimal,  _
                    ByVal ReceivedCashAmount As Decimal,  _
                    ByVal ReceivedDepositCashAmount As Decimal,  _
                    ByVal ReceivedCashCollect As Decimal,  _
                    ByVal ReceivedCardAmount As Decimal,  _
                    ByVal ReceivedDepositCardAmount As Decimal,  _
                    ByVal ReceivedCardCollect As Decimal,  _
                    ByVal ReceivedOtherAmount As Decimal,  _
                    ByVal ReceivedDepositOtherAmount As Decimal,  _
                    ByVal ReceivedOtherCollect As Decimal,  _
                    ByVal ReceivedTotalSalesAmount As Decimal,  _
                    ByVal ReceivedCentBalance As Decimal,  _
                    ByVal ReceivedBankChargeCard As Decimal,  _
                    ByVal ReceivedBankChargeCash As Decimal,  _
                    ByVal ReceivedNetTotalAmount As Decimal,  _
                    ByVal ReceivedBalanceAmount As Decimal,  _
                    ByVal ReceivedPreviousDepositAmount As Decimal,  _
                    ByVal IsCashCountVoid As String,  _
                    ByVal IsCashCountClosed As String,  _
                    ByVal CashCountType As String,  _
                    ByVal CashCountDefaultType As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal Name As String,  _
                    ByVal OriginalCountCashAmount As Decimal,  _
                    ByVal OriginalCountCardAmount As Decimal,  _
                    ByVal OriginalCountOtherAmount As Decimal,  _
                    ByVal OriginalCountTotalAmount As Decimal) As AcCashCountHRow
            Dim rowAcCashCountHRow As AcCashCountHRow = CType(Me.NewRow,AcCashCountHRow)
            Dim columnValuesArray() As Object = New Object() {AcLocationID, DocumentNo, AcPersonalID, AcTerminalID, DocumentDate, DocumentTime, StartDateTime, EndDateTime, CountCashAmount, CountCardAmount, CountOtherAmount, CountTotalAmount, ReceivedOpeningAmount, ReceivedCashIn, ReceivedCashOut, ReceivedCashAmount, ReceivedDepositCashAmount, ReceivedCashCollect, ReceivedCardAmount, ReceivedDepositCardAmount, ReceivedCardCollect, ReceivedOtherAmount, ReceivedDepositOtherAmount, ReceivedOtherCollect, ReceivedTotalSalesAmount, ReceivedCentBalance, ReceivedBankChargeCard, ReceivedBankChargeCash, ReceivedNetTotalAmount, ReceivedBalanceAmount, ReceivedPreviousDepositAmount, IsCashCountVoid, IsCashCountClosed, CashCountType, CashCountDefaultType, AcLocationDesc, AcCompanyID, AcCompanyName, Name, OriginalCountCashAmount, OriginalCountCardAmount, OriginalCountOtherAmount, OriginalCountTotalAmount}
            rowAcCashCountHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCashCountHRow)
            Return rowAcCashCountHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcLocationIDDocumentNo(ByVal AcLocationID As String, ByVal DocumentNo As String) As AcCashCountHRow
            Return CType(Me.Rows.Find(New Object() {AcLocationID, DocumentNo}),AcCashCountHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCashCountHDataTable = CType(MyBase.Clone,AcCashCountHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCashCountHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnAcPersonalID = MyBase.Columns("AcPersonalID")
            Me.columnAcTerminalID = MyBase.Columns("AcTerminalID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentTime = MyBase.Columns("DocumentTime")
            Me.columnStartDateTime = MyBase.Columns("StartDateTime")
            Me.columnEndDateTime = MyBase.Columns("EndDateTime")
            Me.columnCountCashAmount = MyBase.Columns("CountCashAmount")
            Me.columnCountCardAmount = MyBase.Columns("CountCardAmount")
            Me.columnCountOtherAmount = MyBase.Columns("CountOtherAmount")
            Me.columnCountTotalAmount = MyBase.Columns("CountTotalAmount")
            Me.columnReceivedOpeningAmount = MyBase.Columns("ReceivedOpeningAmount")
            Me.columnReceivedCashIn = MyBase.Columns("ReceivedCashIn")
            Me.columnReceivedCashOut = MyBase.Columns("ReceivedCashOut")
            Me.columnReceivedCashAmount = MyBase.Columns("ReceivedCashAmount")
            Me.columnReceivedDepositCashAmount = MyBase.Columns("ReceivedDepositCashAmount")
            Me.columnReceivedCashCollect = MyBase.Columns("ReceivedCashCollect")
            Me.columnReceivedCardAmount = MyBase.Columns("ReceivedCardAmount")
            Me.columnReceivedDepositCardAmount = MyBase.Columns("ReceivedDepositCardAmount")
            Me.columnReceivedCardCollect = MyBase.Columns("ReceivedCardCollect")
            Me.columnReceivedOtherAmount = MyBase.Columns("ReceivedOtherAmount")
            Me.columnReceivedDepositOtherAmount = MyBase.Columns("ReceivedDepositOtherAmount")
            Me.columnReceivedOtherCollect = MyBase.Columns("ReceivedOtherCollect")
            Me.columnReceivedTotalSalesAmount = MyBase.Columns("ReceivedTotalSalesAmount")
            Me.columnReceivedCentBalance = MyBase.Columns("ReceivedCentBalance")
            Me.columnReceivedBankChargeCard = MyBase.Columns("ReceivedBankChargeCard")
            Me.columnReceivedBankChargeCash = MyBase.Columns("ReceivedBankChargeCash")
            Me.columnReceivedNetTotalAmount = MyBase.Columns("ReceivedNetTotalAmount")
            Me.columnReceivedBalanceAmount = MyBase.Columns("ReceivedBalanceAmount")
            Me.columnReceivedPreviousDepositAmount = MyBase.Columns("ReceivedPreviousDepositAmount")
            Me.columnIsCashCountVoid = MyBase.Columns("IsCashCountVoid")
            Me.columnIsCashCountClosed = MyBase.Columns("IsCashCountClosed")
            Me.columnCashCountType = MyBase.Columns("CashCountType")
            Me.columnCashCountDefaultType = MyBase.Columns("CashCountDefaultType")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnName = MyBase.Columns("Name")
            Me.columnOriginalCountCashAmount = MyBase.Columns("OriginalCountCashAmount")
            Me.columnOriginalCountCardAmount = MyBase.Columns("OriginalCountCardAmount")
            Me.columnOriginalCountOtherAmount = MyBase.Columns("OriginalCountOtherAmount")
            Me.columnOriginalCountTotalAmount = MyBase.Columns("OriginalCountTotalAmount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnAcPersonalID = New Global.System.Data.DataColumn("AcPersonalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPersonalID)
            Me.columnAcTerminalID = New Global.System.Data.DataColumn("AcTerminalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTerminalID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentTime = New Global.System.Data.DataColumn("DocumentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTime)
            Me.columnStartDateTime = New Global.System.Data.DataColumn("StartDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDateTime)
            Me.columnEndDateTime = New Global.System.Data.DataColumn("EndDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDateTime)
            Me.columnCountCashAmount = New Global.System.Data.DataColumn("CountCashAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountCashAmount)
            Me.columnCountCardAmount = New Global.System.Data.DataColumn("CountCardAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountCardAmount)
            Me.columnCountOtherAmount = New Global.System.Data.DataColumn("CountOtherAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountOtherAmount)
            Me.columnCountTotalAmount = New Global.System.Data.DataColumn("CountTotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountTotalAmount)
            Me.columnReceivedOpeningAmount = New Global.System.Data.DataColumn("ReceivedOpeningAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedOpeningAmount)
            Me.columnReceivedCashIn = New Global.System.Data.DataColumn("ReceivedCashIn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedCashIn)
            Me.columnReceivedCashOut = New Global.System.Data.DataColumn("ReceivedCashOut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedCashOut)
            Me.columnReceivedCashAmount = New Global.System.Data.DataColumn("ReceivedCashAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedCashAmount)
            Me.columnReceivedDepositCashAmount = New Global.System.Data.DataColumn("ReceivedDepositCashAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedDepositCashAmount)
            Me.columnReceivedCashCollect = New Global.System.Data.DataColumn("ReceivedCashCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedCashCollect)
            Me.columnReceivedCardAmount = New Global.System.Data.DataColumn("ReceivedCardAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedCardAmount)
            Me.columnReceivedDepositCardAmount = New Global.System.Data.DataColumn("ReceivedDepositCardAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedDepositCardAmount)
            Me.columnReceivedCardCollect = New Global.System.Data.DataColumn("ReceivedCardCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedCardCollect)
            Me.columnReceivedOtherAmount = New Global.System.Data.DataColumn("ReceivedOtherAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedOtherAmount)
            Me.columnReceivedDepositOtherAmount = New Global.System.Data.DataColumn("ReceivedDepositOtherAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedDepositOtherAmount)
            Me.columnReceivedOtherCollect = New Global.System.Data.DataColumn("ReceivedOtherCollect", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedOtherCollect)
            Me.columnReceivedTotalSalesAmount = New Global.System.Data.DataColumn("ReceivedTotalSalesAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedTotalSalesAmount)
            Me.columnReceivedCentBalance = New Global.System.Data.DataColumn("ReceivedCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedCentBalance)
            Me.columnReceivedBankChargeCard = New Global.System.Data.DataColumn("ReceivedBankChargeCard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedBankChargeCard)
            Me.columnReceivedBankChargeCash = New Global.System.Data.DataColumn("ReceivedBankChargeCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedBankChargeCash)
            Me.columnReceivedNetTotalAmount = New Global.System.Data.DataColumn("ReceivedNetTotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedNetTotalAmount)
            Me.columnReceivedBalanceAmount = New Global.System.Data.DataColumn("ReceivedBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedBalanceAmount)
            Me.columnReceivedPreviousDepositAmount = New Global.System.Data.DataColumn("ReceivedPreviousDepositAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedPreviousDepositAmount)
            Me.columnIsCashCountVoid = New Global.System.Data.DataColumn("IsCashCountVoid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCashCountVoid)
            Me.columnIsCashCountClosed = New Global.System.Data.DataColumn("IsCashCountClosed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCashCountClosed)
            Me.columnCashCountType = New Global.System.Data.DataColumn("CashCountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashCountType)
            Me.columnCashCountDefaultType = New Global.System.Data.DataColumn("CashCountDefaultType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashCountDefaultType)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnOriginalCountCashAmount = New Global.System.Data.DataColumn("OriginalCountCashAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalCountCashAmount)
            Me.columnOriginalCountCardAmount = New Global.System.Data.DataColumn("OriginalCountCardAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalCountCardAmount)
            Me.columnOriginalCountOtherAmount = New Global.System.Data.DataColumn("OriginalCountOtherAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalCountOtherAmount)
            Me.columnOriginalCountTotalAmount = New Global.System.Data.DataColumn("OriginalCountTotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalCountTotalAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCashCountH", New Global.System.Data.DataColumn() {Me.columnAcLocationID, Me.columnDocumentNo}, true))
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Caption = "Document No"
            Me.columnDocumentNo.MaxLength = 20
            Me.columnAcPersonalID.Caption = "Cashier ID"
            Me.columnAcPersonalID.MaxLength = 20
            Me.columnAcTerminalID.AllowDBNull = false
            Me.columnAcTerminalID.Caption = "Terminal ID"
            Me.columnAcTerminalID.MaxLength = 10
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDocumentTime.AllowDBNull = false
            Me.columnDocumentTime.Caption = "Document Time"
            Me.columnStartDateTime.AllowDBNull = false
            Me.columnStartDateTime.Caption = "Cash Count Start Date"
            Me.columnEndDateTime.AllowDBNull = false
            Me.columnEndDateTime.Caption = "Cash Count End Date"
            Me.columnCountCashAmount.AllowDBNull = false
            Me.columnCountCashAmount.Caption = "Counted Cash Amount"
            Me.columnCountCardAmount.AllowDBNull = false
            Me.columnCountCardAmount.Caption = "Counted Card Amount"
            Me.columnCountOtherAmount.AllowDBNull = false
            Me.columnCountOtherAmount.Caption = "Counted Other Amount"
            Me.columnCountTotalAmount.AllowDBNull = false
            Me.columnCountTotalAmount.Caption = "Counted Total Amount"
            Me.columnReceivedOpeningAmount.AllowDBNull = false
            Me.columnReceivedOpeningAmount.Caption = "Opening Amount"
            Me.columnReceivedCashIn.AllowDBNull = false
            Me.columnReceivedCashIn.Caption = "Cash In"
            Me.columnReceivedCashOut.AllowDBNull = false
            Me.columnReceivedCashOut.Caption = "Cash Out"
            Me.columnReceivedCashAmount.AllowDBNull = false
            Me.columnReceivedCashAmount.Caption = "Collected Total Cash Amount"
            Me.columnReceivedDepositCashAmount.AllowDBNull = false
            Me.columnReceivedDepositCashAmount.Caption = "Collected Deposit Cash Amount"
            Me.columnReceivedCashCollect.Caption = "Collected Cash"
            Me.columnReceivedCardAmount.AllowDBNull = false
            Me.columnReceivedCardAmount.Caption = "Collected Total Card Amount"
            Me.columnReceivedDepositCardAmount.AllowDBNull = false
            Me.columnReceivedDepositCardAmount.Caption = "Collected Deposit Card Amount"
            Me.columnReceivedCardCollect.Caption = "Collected Card"
            Me.columnReceivedOtherAmount.AllowDBNull = false
            Me.columnReceivedOtherAmount.Caption = "Collected Total Other Amount"
            Me.columnReceivedDepositOtherAmount.AllowDBNull = false
            Me.columnReceivedDepositOtherAmount.Caption = "Collected Deposit Other Amount"
            Me.columnReceivedOtherCollect.Caption = "Collected Other"
            Me.columnReceivedTotalSalesAmount.AllowDBNull = false
            Me.columnReceivedTotalSalesAmount.Caption = "Total Sales Amount"
            Me.columnReceivedCentBalance.AllowDBNull = false
            Me.columnReceivedCentBalance.Caption = "Rounding Adjustment"
            Me.columnReceivedBankChargeCard.AllowDBNull = false
            Me.columnReceivedBankChargeCard.Caption = "Collected Bank Charges (Card)"
            Me.columnReceivedBankChargeCash.AllowDBNull = false
            Me.columnReceivedBankChargeCash.Caption = "Collected Bank Charges (Cash)"
            Me.columnReceivedNetTotalAmount.AllowDBNull = false
            Me.columnReceivedNetTotalAmount.Caption = "Net Total Amount"
            Me.columnReceivedBalanceAmount.AllowDBNull = false
            Me.columnReceivedBalanceAmount.Caption = "Balance Amount"
            Me.columnReceivedPreviousDepositAmount.AllowDBNull = false
            Me.columnReceivedPreviousDepositAmount.Caption = "Collected Previous Deposit Amount"
            Me.columnIsCashCountVoid.AllowDBNull = false
            Me.columnIsCashCountVoid.Caption = "Is Void"
            Me.columnIsCashCountVoid.MaxLength = 1
            Me.columnIsCashCountClosed.AllowDBNull = false
            Me.columnIsCashCountClosed.Caption = "Is Confirmed"
            Me.columnIsCashCountClosed.MaxLength = 1
            Me.columnCashCountType.AllowDBNull = false
            Me.columnCashCountType.Caption = "Cash Count Type"
            Me.columnCashCountType.MaxLength = 10
            Me.columnCashCountDefaultType.AllowDBNull = false
            Me.columnCashCountDefaultType.Caption = "Cash Count Default Type"
            Me.columnCashCountDefaultType.MaxLength = 10
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnName.ReadOnly = true
            Me.columnName.Caption = "Cashier Name"
            Me.columnName.MaxLength = 100
            Me.columnOriginalCountCashAmount.Caption = "Original Counted Cash Amount"
            Me.columnOriginalCountCardAmount.Caption = "Original Counted Card Amount"
            Me.columnOriginalCountOtherAmount.Caption = "Original Counted Other Amount"
            Me.columnOriginalCountTotalAmount.Caption = "Original Counted Total Amount"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCashCountHRow() As AcCashCountHRow
            Return CType(Me.NewRow,AcCashCountHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCashCountHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCashCountHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCashCountHRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCashCountHRowChanged(Me, New AcCashCountHRowChangeEvent(CType(e.Row,AcCashCountHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCashCountHRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCashCountHRowChanging(Me, New AcCashCountHRowChangeEvent(CType(e.Row,AcCashCountHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCashCountHRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCashCountHRowDeleted(Me, New AcCashCountHRowChangeEvent(CType(e.Row,AcCashCountHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCashCountHRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCashCountHRowDeleting(Me, New AcCashCountHRowChangeEvent(CType(e.Row,AcCashCountHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCashCountHRow(ByVal row As AcCashCountHRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims20820AcCashCountHDM = New ims20820AcCashCountHDM()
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
            attribute2.FixedValue = "AcCashCountHDataTable"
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
    Public Class AcCashCountDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCashCountD As AcCashCountDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCashCountD = CType(Me.Table,AcCashCountDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcCashCountD.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountD.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNo() As String
            Get
                Return CType(Me(Me.tableAcCashCountD.DocumentNoColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountD.DocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcCashCountD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCashCountD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableAcCashCountD.CodeColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountD.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountD.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AcCashCountD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountD.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Value() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountD.ValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountD.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qty() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountD.QtyColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountD.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtyValue() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountD.QtyValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountD.QtyValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountD.OriginalQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalQty' in table 'AcCashCountD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountD.OriginalQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalQtyValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountD.OriginalQtyValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalQtyValue' in table 'AcCashCountD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountD.OriginalQtyValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountD.PaymentTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentType' in table 'AcCashCountD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountD.PaymentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountD.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAcCashCountD.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountD.OriginalQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalQtyNull()
            Me(Me.tableAcCashCountD.OriginalQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalQtyValueNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountD.OriginalQtyValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalQtyValueNull()
            Me(Me.tableAcCashCountD.OriginalQtyValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaymentTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountD.PaymentTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaymentTypeNull()
            Me(Me.tableAcCashCountD.PaymentTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcCashCountHRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCashCountH As AcCashCountHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCashCountH = CType(Me.Table,AcCashCountHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNo() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.DocumentNoColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.DocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPersonalID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.AcPersonalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPersonalID' in table 'AcCashCountH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.AcPersonalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTerminalID() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.AcTerminalIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.AcTerminalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcCashCountH.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCashCountH.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTime() As Date
            Get
                Return CType(Me(Me.tableAcCashCountH.DocumentTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcCashCountH.DocumentTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDateTime() As Date
            Get
                Return CType(Me(Me.tableAcCashCountH.StartDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcCashCountH.StartDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDateTime() As Date
            Get
                Return CType(Me(Me.tableAcCashCountH.EndDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcCashCountH.EndDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountCashAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.CountCashAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.CountCashAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountCardAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.CountCardAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.CountCardAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountOtherAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.CountOtherAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.CountOtherAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountTotalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.CountTotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.CountTotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedOpeningAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedOpeningAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedOpeningAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedCashIn() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedCashInColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedCashInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedCashOut() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedCashOutColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedCashOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedCashAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedCashAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedCashAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedDepositCashAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedDepositCashAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedDepositCashAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedCashCollect() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.ReceivedCashCollectColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivedCashCollect' in table 'AcCashCountH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedCashCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedCardAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedCardAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedCardAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedDepositCardAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedDepositCardAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedDepositCardAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedCardCollect() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.ReceivedCardCollectColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivedCardCollect' in table 'AcCashCountH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedCardCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedOtherAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedOtherAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedOtherAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedDepositOtherAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedDepositOtherAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedDepositOtherAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedOtherCollect() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.ReceivedOtherCollectColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivedOtherCollect' in table 'AcCashCountH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedOtherCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedTotalSalesAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedTotalSalesAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedTotalSalesAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedCentBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedCentBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedBankChargeCard() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedBankChargeCardColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedBankChargeCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedBankChargeCash() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedBankChargeCashColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedBankChargeCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedNetTotalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedNetTotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedNetTotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedBalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceivedPreviousDepositAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCashCountH.ReceivedPreviousDepositAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCashCountH.ReceivedPreviousDepositAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCashCountVoid() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.IsCashCountVoidColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.IsCashCountVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCashCountClosed() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.IsCashCountClosedColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.IsCashCountClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashCountType() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.CashCountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.CashCountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashCountDefaultType() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.CashCountDefaultTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.CashCountDefaultTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcCashCountH.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcCashCountH.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'AcCashCountH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalCountCashAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.OriginalCountCashAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalCountCashAmount' in table 'AcCashCountH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.OriginalCountCashAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalCountCardAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.OriginalCountCardAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalCountCardAmount' in table 'AcCashCountH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.OriginalCountCardAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalCountOtherAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.OriginalCountOtherAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalCountOtherAmount' in table 'AcCashCountH' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.OriginalCountOtherAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalCountTotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCashCountH.OriginalCountTotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalCountTotalAmount' in table 'AcCashCountH' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCashCountH.OriginalCountTotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcPersonalIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.AcPersonalIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcPersonalIDNull()
            Me(Me.tableAcCashCountH.AcPersonalIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReceivedCashCollectNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.ReceivedCashCollectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReceivedCashCollectNull()
            Me(Me.tableAcCashCountH.ReceivedCashCollectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReceivedCardCollectNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.ReceivedCardCollectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReceivedCardCollectNull()
            Me(Me.tableAcCashCountH.ReceivedCardCollectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReceivedOtherCollectNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.ReceivedOtherCollectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReceivedOtherCollectNull()
            Me(Me.tableAcCashCountH.ReceivedOtherCollectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tableAcCashCountH.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalCountCashAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.OriginalCountCashAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalCountCashAmountNull()
            Me(Me.tableAcCashCountH.OriginalCountCashAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalCountCardAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.OriginalCountCardAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalCountCardAmountNull()
            Me(Me.tableAcCashCountH.OriginalCountCardAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalCountOtherAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.OriginalCountOtherAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalCountOtherAmountNull()
            Me(Me.tableAcCashCountH.OriginalCountOtherAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriginalCountTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcCashCountH.OriginalCountTotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriginalCountTotalAmountNull()
            Me(Me.tableAcCashCountH.OriginalCountTotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcCashCountDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcCashCountDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcCashCountDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcCashCountDRow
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
    Public Class AcCashCountHRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcCashCountHRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcCashCountHRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcCashCountHRow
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

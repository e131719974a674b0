Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30640PopAcPromotionPwpPlanSchPromoMBatchDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims30640PopAcPromotionPwpPlanSchPromoMBatchDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcPromotionPwpPlanSchPromoMBatch As Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcPromotionPwpPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable(ds.Tables("Acvw_popAcPromotionPwpPlanSchPromoMBatch")))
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
    Public ReadOnly Property Acvw_popAcPromotionPwpPlanSchPromoMBatch() As Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable
        Get
            Return Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch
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
        Dim cln As ims30640PopAcPromotionPwpPlanSchPromoMBatchDM = CType(MyBase.Clone,ims30640PopAcPromotionPwpPlanSchPromoMBatchDM)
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
            If (Not (ds.Tables("Acvw_popAcPromotionPwpPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable(ds.Tables("Acvw_popAcPromotionPwpPlanSchPromoMBatch")))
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
        Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch = CType(MyBase.Tables("Acvw_popAcPromotionPwpPlanSchPromoMBatch"),Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch) Is Nothing) Then
                Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims30640PopAcPromotionPwpPlanSchPromoMBatchDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch = New Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcPromotionPwpPlanSchPromoMBatch() As Boolean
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
        Dim ds As ims30640PopAcPromotionPwpPlanSchPromoMBatchDM = New ims30640PopAcPromotionPwpPlanSchPromoMBatchDM()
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
    Public Delegate Sub Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
        
        Private columnAcPromotionPwpPlanSchPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanSchPromoMBatchRefNo As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanSchPromoMBatchDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionPwpPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnBatchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnBatchConfirmBy As Global.System.Data.DataColumn
        
        Private columnBatchConfirmDate As Global.System.Data.DataColumn
        
        Private columnBatchIsCanceled As Global.System.Data.DataColumn
        
        Private columnBatchCancelBy As Global.System.Data.DataColumn
        
        Private columnBatchCancelDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcPromotionPwpPlanSchPromoMBatch"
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
        Public ReadOnly Property AcPromotionPwpPlanSchPromoMBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPwpPlanSchPromoMBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPwpPlanSchPromoMBatchRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPwpPlanSchPromoMBatchDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPwpPlanSchPromoMBatchDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPwpPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPwpPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPwpPlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPwpPlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchIsConfirmed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchConfirmBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchConfirmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchConfirmDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchIsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchIsCanceled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchCancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchCancelDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChanging As Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChanged As Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPwpPlanSchPromoMBatchRowDeleting As Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPwpPlanSchPromoMBatchRowDeleted As Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcPromotionPwpPlanSchPromoMBatchRow(ByVal row As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcPromotionPwpPlanSchPromoMBatchRow(ByVal AcPromotionPwpPlanSchPromoMBatchID As String, ByVal AcPromotionPwpPlanSchPromoMBatchRefNo As String, ByVal AcPromotionPwpPlanSchPromoMBatchDesc As String, ByVal AcPromotionPwpPlanID As String, ByVal AcPromotionPwpPlanSchPromoMID As String, ByVal BatchIsConfirmed As String, ByVal BatchConfirmBy As String, ByVal BatchConfirmDate As Date, ByVal BatchIsCanceled As String, ByVal BatchCancelBy As String, ByVal BatchCancelDate As Date) As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow
            Dim rowAcvw_popAcPromotionPwpPlanSchPromoMBatchRow As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow = CType(Me.NewRow,Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionPwpPlanSchPromoMBatchID, AcPromotionPwpPlanSchPromoMBatchRefNo, AcPromotionPwpPlanSchPromoMBatchDesc, AcPromotionPwpPlanID, AcPromotionPwpPlanSchPromoMID, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate}
            rowAcvw_popAcPromotionPwpPlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcPromotionPwpPlanSchPromoMBatchRow)
            Return rowAcvw_popAcPromotionPwpPlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionPwpPlanSchPromoMBatchID(ByVal AcPromotionPwpPlanSchPromoMBatchID As String) As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionPwpPlanSchPromoMBatchID}),Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable = CType(MyBase.Clone,Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionPwpPlanSchPromoMBatchID = MyBase.Columns("AcPromotionPwpPlanSchPromoMBatchID")
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionPwpPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionPwpPlanSchPromoMBatchDesc")
            Me.columnAcPromotionPwpPlanID = MyBase.Columns("AcPromotionPwpPlanID")
            Me.columnAcPromotionPwpPlanSchPromoMID = MyBase.Columns("AcPromotionPwpPlanSchPromoMID")
            Me.columnBatchIsConfirmed = MyBase.Columns("BatchIsConfirmed")
            Me.columnBatchConfirmBy = MyBase.Columns("BatchConfirmBy")
            Me.columnBatchConfirmDate = MyBase.Columns("BatchConfirmDate")
            Me.columnBatchIsCanceled = MyBase.Columns("BatchIsCanceled")
            Me.columnBatchCancelBy = MyBase.Columns("BatchCancelBy")
            Me.columnBatchCancelDate = MyBase.Columns("BatchCancelDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionPwpPlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchID)
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo)
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMBatchDesc)
            Me.columnAcPromotionPwpPlanID = New Global.System.Data.DataColumn("AcPromotionPwpPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanID)
            Me.columnAcPromotionPwpPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionPwpPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPwpPlanSchPromoMID)
            Me.columnBatchIsConfirmed = New Global.System.Data.DataColumn("BatchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsConfirmed)
            Me.columnBatchConfirmBy = New Global.System.Data.DataColumn("BatchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmBy)
            Me.columnBatchConfirmDate = New Global.System.Data.DataColumn("BatchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchConfirmDate)
            Me.columnBatchIsCanceled = New Global.System.Data.DataColumn("BatchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchIsCanceled)
            Me.columnBatchCancelBy = New Global.System.Data.DataColumn("BatchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelBy)
            Me.columnBatchCancelDate = New Global.System.Data.DataColumn("BatchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCancelDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcPromotionPwpPlanSchPromoMBatch", New Global.System.Data.DataColumn() {Me.columnAcPromotionPwpPlanSchPromoMBatchID}, true))
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.Unique = true
            Me.columnAcPromotionPwpPlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnAcPromotionPwpPlanID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanID.MaxLength = 40
            Me.columnAcPromotionPwpPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionPwpPlanSchPromoMID.MaxLength = 40
            Me.columnBatchIsConfirmed.AllowDBNull = false
            Me.columnBatchIsConfirmed.MaxLength = 1
            Me.columnBatchConfirmBy.MaxLength = 20
            Me.columnBatchIsCanceled.AllowDBNull = false
            Me.columnBatchIsCanceled.MaxLength = 1
            Me.columnBatchCancelBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcPromotionPwpPlanSchPromoMBatchRow() As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow
            Return CType(Me.NewRow,Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcPromotionPwpPlanSchPromoMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChanged(Me, New Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChanging(Me, New Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcPromotionPwpPlanSchPromoMBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPwpPlanSchPromoMBatchRowDeleted(Me, New Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcPromotionPwpPlanSchPromoMBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPwpPlanSchPromoMBatchRowDeleting(Me, New Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPwpPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcPromotionPwpPlanSchPromoMBatchRow(ByVal row As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims30640PopAcPromotionPwpPlanSchPromoMBatchDM = New ims30640PopAcPromotionPwpPlanSchPromoMBatchDM()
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
            attribute2.FixedValue = "Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable"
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
    Partial Public Class Acvw_popAcPromotionPwpPlanSchPromoMBatchRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcPromotionPwpPlanSchPromoMBatch As Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch = CType(Me.Table,Acvw_popAcPromotionPwpPlanSchPromoMBatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPwpPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.AcPromotionPwpPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_popAcPromotionPwpPlanSchPromoMB"& _ 
                            "atch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_popAcPromotionPwpPlanSchPromoM"& _ 
                            "Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_popAcPromotionPwpPlanSchPromoMBa"& _ 
                            "tch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'Acvw_popAcPromotionPwpPlanSchPromoM"& _ 
                            "Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmByNull()
            Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmDateNull()
            Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelByNull()
            Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelDateNull()
            Me(Me.tableAcvw_popAcPromotionPwpPlanSchPromoMBatch.BatchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcPromotionPwpPlanSchPromoMBatchRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcPromotionPwpPlanSchPromoMBatchRow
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

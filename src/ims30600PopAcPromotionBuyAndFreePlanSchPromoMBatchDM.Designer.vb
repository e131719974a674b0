'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable(ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch")))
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
    Public ReadOnly Property Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch() As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable
        Get
            Return Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch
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
        Dim cln As ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM = CType(MyBase.Clone,ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM)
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
            If (Not (ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable(ds.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch")))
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
        Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch = CType(MyBase.Tables("Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch"),Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch) Is Nothing) Then
                Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch = New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch() As Boolean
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
        Dim ds As ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM = New ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM()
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
    Public Delegate Sub Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
        
        Private columnAcPromotionBuyAndFreePlanSchPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionBuyAndFreePlanSchPromoMID As Global.System.Data.DataColumn
        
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
            Me.TableName = "Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch"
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
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMBatchRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMBatchDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoMID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChanging As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChanged As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowDeleting As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowDeleted As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow(ByVal row As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow( _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchID As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchRefNo As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMBatchDesc As String,  _
                    ByVal AcPromotionBuyAndFreePlanID As String,  _
                    ByVal AcPromotionBuyAndFreePlanSchPromoMID As String,  _
                    ByVal BatchIsConfirmed As String,  _
                    ByVal BatchConfirmBy As String,  _
                    ByVal BatchConfirmDate As Date,  _
                    ByVal BatchIsCanceled As String,  _
                    ByVal BatchCancelBy As String,  _
                    ByVal BatchCancelDate As Date) As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
            Dim rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow = CType(Me.NewRow,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionBuyAndFreePlanSchPromoMBatchID, AcPromotionBuyAndFreePlanSchPromoMBatchRefNo, AcPromotionBuyAndFreePlanSchPromoMBatchDesc, AcPromotionBuyAndFreePlanID, AcPromotionBuyAndFreePlanSchPromoMID, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate}
            rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Return rowAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionBuyAndFreePlanSchPromoMBatchID(ByVal AcPromotionBuyAndFreePlanSchPromoMBatchID As String) As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionBuyAndFreePlanSchPromoMBatchID}),Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable = CType(MyBase.Clone,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchRefNo")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMBatchDesc")
            Me.columnAcPromotionBuyAndFreePlanID = MyBase.Columns("AcPromotionBuyAndFreePlanID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMID")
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
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc)
            Me.columnAcPromotionBuyAndFreePlanID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanID)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatch", New Global.System.Data.DataColumn() {Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID}, true))
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID.Unique = true
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnAcPromotionBuyAndFreePlanID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanID.MaxLength = 40
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.MaxLength = 40
            Me.columnBatchIsConfirmed.AllowDBNull = false
            Me.columnBatchIsConfirmed.MaxLength = 1
            Me.columnBatchConfirmBy.MaxLength = 20
            Me.columnBatchIsCanceled.AllowDBNull = false
            Me.columnBatchIsCanceled.MaxLength = 1
            Me.columnBatchCancelBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow() As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
            Return CType(Me.NewRow,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChanged(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChanging(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowDeleted(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowDeleting(Me, New Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow(ByVal row As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM = New ims30600PopAcPromotionBuyAndFreePlanSchPromoMBatchDM()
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
            attribute2.FixedValue = "Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable"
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
    Partial Public Class Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch = CType(Me.Table,Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionBuyAndFreePlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.AcPromotionBuyAndFreePlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_popAcPromotionBuyAndFreePlanSchP"& _ 
                            "romoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_popAcPromotionBuyAndFreePlanS"& _ 
                            "chPromoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_popAcPromotionBuyAndFreePlanSchP"& _ 
                            "romoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'Acvw_popAcPromotionBuyAndFreePlanSc"& _ 
                            "hPromoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmByNull()
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmDateNull()
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelByNull()
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelDateNull()
            Me(Me.tableAcvw_popAcPromotionBuyAndFreePlanSchPromoMBatch.BatchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcPromotionBuyAndFreePlanSchPromoMBatchRow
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

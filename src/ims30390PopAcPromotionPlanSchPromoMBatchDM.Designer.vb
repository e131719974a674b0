Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30390PopAcPromotionPlanSchPromoMBatchDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims30390PopAcPromotionPlanSchPromoMBatchDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcPromotionPlanSchPromoMBatch As Acvw_popAcPromotionPlanSchPromoMBatchDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Acvw_popAcPromotionPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionPlanSchPromoMBatchDataTable(ds.Tables("Acvw_popAcPromotionPlanSchPromoMBatch")))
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
    Public ReadOnly Property Acvw_popAcPromotionPlanSchPromoMBatch() As Acvw_popAcPromotionPlanSchPromoMBatchDataTable
        Get
            Return Me.tableAcvw_popAcPromotionPlanSchPromoMBatch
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
        Dim cln As ims30390PopAcPromotionPlanSchPromoMBatchDM = CType(MyBase.Clone,ims30390PopAcPromotionPlanSchPromoMBatchDM)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Acvw_popAcPromotionPlanSchPromoMBatch")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionPlanSchPromoMBatchDataTable(ds.Tables("Acvw_popAcPromotionPlanSchPromoMBatch")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableAcvw_popAcPromotionPlanSchPromoMBatch = CType(MyBase.Tables("Acvw_popAcPromotionPlanSchPromoMBatch"),Acvw_popAcPromotionPlanSchPromoMBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcPromotionPlanSchPromoMBatch) Is Nothing) Then
                Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims30390PopAcPromotionPlanSchPromoMBatchDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcPromotionPlanSchPromoMBatch = New Acvw_popAcPromotionPlanSchPromoMBatchDataTable
        MyBase.Tables.Add(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcPromotionPlanSchPromoMBatch() As Boolean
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
        Dim ds As ims30390PopAcPromotionPlanSchPromoMBatchDM = New ims30390PopAcPromotionPlanSchPromoMBatchDM
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Delegate Sub Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_popAcPromotionPlanSchPromoMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcPromotionPlanSchPromoMBatchRow)
        
        Private columnAcPromotionPlanSchPromoMBatchID As Global.System.Data.DataColumn
        
        Private columnAcPromotionPlanSchPromoMBatchRefNo As Global.System.Data.DataColumn
        
        Private columnAcPromotionPlanSchPromoMBatchDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionPlanID As Global.System.Data.DataColumn
        
        Private columnAcPromotionPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnBatchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnBatchConfirmBy As Global.System.Data.DataColumn
        
        Private columnBatchConfirmDate As Global.System.Data.DataColumn
        
        Private columnBatchIsCanceled As Global.System.Data.DataColumn
        
        Private columnBatchCancelBy As Global.System.Data.DataColumn
        
        Private columnBatchCancelDate As Global.System.Data.DataColumn
        
        Private columnIsEnableLimitedQty As Global.System.Data.DataColumn
        
        Private columnLimitedQtyForMemberOnly As Global.System.Data.DataColumn
        
        Private columnLimitedQtyForPromotionPeriodOnly As Global.System.Data.DataColumn
        
        Private columnLimitedQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcPromotionPlanSchPromoMBatch"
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
        Public ReadOnly Property AcPromotionPlanSchPromoMBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPlanSchPromoMBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPlanSchPromoMBatchRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPlanSchPromoMBatchRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPlanSchPromoMBatchDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPlanSchPromoMBatchDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionPlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionPlanSchPromoMID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableLimitedQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableLimitedQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitedQtyForMemberOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitedQtyForMemberOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitedQtyForPromotionPeriodOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitedQtyForPromotionPeriodOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitedQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitedQty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcPromotionPlanSchPromoMBatchRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcPromotionPlanSchPromoMBatchRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPlanSchPromoMBatchRowChanging As Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPlanSchPromoMBatchRowChanged As Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPlanSchPromoMBatchRowDeleting As Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionPlanSchPromoMBatchRowDeleted As Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcPromotionPlanSchPromoMBatchRow(ByVal row As Acvw_popAcPromotionPlanSchPromoMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcPromotionPlanSchPromoMBatchRow(ByVal AcPromotionPlanSchPromoMBatchID As String, ByVal AcPromotionPlanSchPromoMBatchRefNo As String, ByVal AcPromotionPlanSchPromoMBatchDesc As String, ByVal AcPromotionPlanID As String, ByVal AcPromotionPlanSchPromoMID As String, ByVal BatchIsConfirmed As String, ByVal BatchConfirmBy As String, ByVal BatchConfirmDate As Date, ByVal BatchIsCanceled As String, ByVal BatchCancelBy As String, ByVal BatchCancelDate As Date, ByVal IsEnableLimitedQty As String, ByVal LimitedQtyForMemberOnly As String, ByVal LimitedQtyForPromotionPeriodOnly As String, ByVal LimitedQty As Integer) As Acvw_popAcPromotionPlanSchPromoMBatchRow
            Dim rowAcvw_popAcPromotionPlanSchPromoMBatchRow As Acvw_popAcPromotionPlanSchPromoMBatchRow = CType(Me.NewRow,Acvw_popAcPromotionPlanSchPromoMBatchRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionPlanSchPromoMBatchID, AcPromotionPlanSchPromoMBatchRefNo, AcPromotionPlanSchPromoMBatchDesc, AcPromotionPlanID, AcPromotionPlanSchPromoMID, BatchIsConfirmed, BatchConfirmBy, BatchConfirmDate, BatchIsCanceled, BatchCancelBy, BatchCancelDate, IsEnableLimitedQty, LimitedQtyForMemberOnly, LimitedQtyForPromotionPeriodOnly, LimitedQty}
            rowAcvw_popAcPromotionPlanSchPromoMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcPromotionPlanSchPromoMBatchRow)
            Return rowAcvw_popAcPromotionPlanSchPromoMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionPlanSchPromoMBatchID(ByVal AcPromotionPlanSchPromoMBatchID As String) As Acvw_popAcPromotionPlanSchPromoMBatchRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionPlanSchPromoMBatchID}),Acvw_popAcPromotionPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcPromotionPlanSchPromoMBatchDataTable = CType(MyBase.Clone,Acvw_popAcPromotionPlanSchPromoMBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcPromotionPlanSchPromoMBatchDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionPlanSchPromoMBatchID = MyBase.Columns("AcPromotionPlanSchPromoMBatchID")
            Me.columnAcPromotionPlanSchPromoMBatchRefNo = MyBase.Columns("AcPromotionPlanSchPromoMBatchRefNo")
            Me.columnAcPromotionPlanSchPromoMBatchDesc = MyBase.Columns("AcPromotionPlanSchPromoMBatchDesc")
            Me.columnAcPromotionPlanID = MyBase.Columns("AcPromotionPlanID")
            Me.columnAcPromotionPlanSchPromoMID = MyBase.Columns("AcPromotionPlanSchPromoMID")
            Me.columnBatchIsConfirmed = MyBase.Columns("BatchIsConfirmed")
            Me.columnBatchConfirmBy = MyBase.Columns("BatchConfirmBy")
            Me.columnBatchConfirmDate = MyBase.Columns("BatchConfirmDate")
            Me.columnBatchIsCanceled = MyBase.Columns("BatchIsCanceled")
            Me.columnBatchCancelBy = MyBase.Columns("BatchCancelBy")
            Me.columnBatchCancelDate = MyBase.Columns("BatchCancelDate")
            Me.columnIsEnableLimitedQty = MyBase.Columns("IsEnableLimitedQty")
            Me.columnLimitedQtyForMemberOnly = MyBase.Columns("LimitedQtyForMemberOnly")
            Me.columnLimitedQtyForPromotionPeriodOnly = MyBase.Columns("LimitedQtyForPromotionPeriodOnly")
            Me.columnLimitedQty = MyBase.Columns("LimitedQty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionPlanSchPromoMBatchID = New Global.System.Data.DataColumn("AcPromotionPlanSchPromoMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPlanSchPromoMBatchID)
            Me.columnAcPromotionPlanSchPromoMBatchRefNo = New Global.System.Data.DataColumn("AcPromotionPlanSchPromoMBatchRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPlanSchPromoMBatchRefNo)
            Me.columnAcPromotionPlanSchPromoMBatchDesc = New Global.System.Data.DataColumn("AcPromotionPlanSchPromoMBatchDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPlanSchPromoMBatchDesc)
            Me.columnAcPromotionPlanID = New Global.System.Data.DataColumn("AcPromotionPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPlanID)
            Me.columnAcPromotionPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionPlanSchPromoMID)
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
            Me.columnIsEnableLimitedQty = New Global.System.Data.DataColumn("IsEnableLimitedQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableLimitedQty)
            Me.columnLimitedQtyForMemberOnly = New Global.System.Data.DataColumn("LimitedQtyForMemberOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQtyForMemberOnly)
            Me.columnLimitedQtyForPromotionPeriodOnly = New Global.System.Data.DataColumn("LimitedQtyForPromotionPeriodOnly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQtyForPromotionPeriodOnly)
            Me.columnLimitedQty = New Global.System.Data.DataColumn("LimitedQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitedQty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcPromotionPlanSchPromoMBatch", New Global.System.Data.DataColumn() {Me.columnAcPromotionPlanSchPromoMBatchID}, true))
            Me.columnAcPromotionPlanSchPromoMBatchID.AllowDBNull = false
            Me.columnAcPromotionPlanSchPromoMBatchID.Unique = true
            Me.columnAcPromotionPlanSchPromoMBatchID.MaxLength = 40
            Me.columnAcPromotionPlanSchPromoMBatchRefNo.AllowDBNull = false
            Me.columnAcPromotionPlanSchPromoMBatchRefNo.MaxLength = 20
            Me.columnAcPromotionPlanSchPromoMBatchDesc.AllowDBNull = false
            Me.columnAcPromotionPlanSchPromoMBatchDesc.MaxLength = 100
            Me.columnAcPromotionPlanID.AllowDBNull = false
            Me.columnAcPromotionPlanID.MaxLength = 40
            Me.columnAcPromotionPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionPlanSchPromoMID.MaxLength = 40
            Me.columnBatchIsConfirmed.AllowDBNull = false
            Me.columnBatchIsConfirmed.MaxLength = 1
            Me.columnBatchConfirmBy.MaxLength = 20
            Me.columnBatchIsCanceled.AllowDBNull = false
            Me.columnBatchIsCanceled.MaxLength = 1
            Me.columnBatchCancelBy.MaxLength = 20
            Me.columnIsEnableLimitedQty.MaxLength = 1
            Me.columnLimitedQtyForMemberOnly.MaxLength = 1
            Me.columnLimitedQtyForPromotionPeriodOnly.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcPromotionPlanSchPromoMBatchRow() As Acvw_popAcPromotionPlanSchPromoMBatchRow
            Return CType(Me.NewRow,Acvw_popAcPromotionPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcPromotionPlanSchPromoMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcPromotionPlanSchPromoMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcPromotionPlanSchPromoMBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPlanSchPromoMBatchRowChanged(Me, New Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcPromotionPlanSchPromoMBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPlanSchPromoMBatchRowChanging(Me, New Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcPromotionPlanSchPromoMBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPlanSchPromoMBatchRowDeleted(Me, New Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcPromotionPlanSchPromoMBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionPlanSchPromoMBatchRowDeleting(Me, New Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEvent(CType(e.Row,Acvw_popAcPromotionPlanSchPromoMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcPromotionPlanSchPromoMBatchRow(ByVal row As Acvw_popAcPromotionPlanSchPromoMBatchRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ims30390PopAcPromotionPlanSchPromoMBatchDM = New ims30390PopAcPromotionPlanSchPromoMBatchDM
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_popAcPromotionPlanSchPromoMBatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class Acvw_popAcPromotionPlanSchPromoMBatchRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcPromotionPlanSchPromoMBatch As Acvw_popAcPromotionPlanSchPromoMBatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcPromotionPlanSchPromoMBatch = CType(Me.Table,Acvw_popAcPromotionPlanSchPromoMBatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.AcPromotionPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_popAcPromotionPlanSchPromoM"& _ 
                            "Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_popAcPromotionPlanSchPromoM"& _ 
                            "Batch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_popAcPromotionPlanSchPromoMB"& _ 
                            "atch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'Acvw_popAcPromotionPlanSchPromoMB"& _ 
                            "atch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableLimitedQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableLimitedQty' in table 'Acvw_popAcPromotionPlanSchProm"& _ 
                            "oMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForMemberOnly() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForMemberOnly' in table 'Acvw_popAcPromotionPlanS"& _ 
                            "chPromoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQtyForPromotionPeriodOnly() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQtyForPromotionPeriodOnly' in table 'Acvw_popAcPromot"& _ 
                            "ionPlanSchPromoMBatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitedQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitedQty' in table 'Acvw_popAcPromotionPlanSchPromoMBatch"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmByNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchConfirmDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchConfirmDateNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelByNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchCancelDateNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.BatchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableLimitedQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableLimitedQtyNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.IsEnableLimitedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimitedQtyForMemberOnlyNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimitedQtyForMemberOnlyNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForMemberOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimitedQtyForPromotionPeriodOnlyNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimitedQtyForPromotionPeriodOnlyNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyForPromotionPeriodOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimitedQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimitedQtyNull()
            Me(Me.tableAcvw_popAcPromotionPlanSchPromoMBatch.LimitedQtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcPromotionPlanSchPromoMBatchRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcPromotionPlanSchPromoMBatchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcPromotionPlanSchPromoMBatchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcPromotionPlanSchPromoMBatchRow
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

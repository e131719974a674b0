'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims30550PopAcPromotionMemberGroupPlanSchPromoMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ims30550PopAcPromotionMemberGroupPlanSchPromoMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcvw_popAcPromotionMemberGroupPlanSchPromoM As Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable
    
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
            If (Not (ds.Tables("Acvw_popAcPromotionMemberGroupPlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable(ds.Tables("Acvw_popAcPromotionMemberGroupPlanSchPromoM")))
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
    Public ReadOnly Property Acvw_popAcPromotionMemberGroupPlanSchPromoM() As Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable
        Get
            Return Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM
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
        Dim cln As ims30550PopAcPromotionMemberGroupPlanSchPromoMDM = CType(MyBase.Clone,ims30550PopAcPromotionMemberGroupPlanSchPromoMDM)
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
            If (Not (ds.Tables("Acvw_popAcPromotionMemberGroupPlanSchPromoM")) Is Nothing) Then
                MyBase.Tables.Add(New Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable(ds.Tables("Acvw_popAcPromotionMemberGroupPlanSchPromoM")))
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
        Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM = CType(MyBase.Tables("Acvw_popAcPromotionMemberGroupPlanSchPromoM"),Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM) Is Nothing) Then
                Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims30550PopAcPromotionMemberGroupPlanSchPromoMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM = New Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable()
        MyBase.Tables.Add(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcvw_popAcPromotionMemberGroupPlanSchPromoM() As Boolean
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
        Dim ds As ims30550PopAcPromotionMemberGroupPlanSchPromoMDM = New ims30550PopAcPromotionMemberGroupPlanSchPromoMDM()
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
    Public Delegate Sub Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
        
        Private columnAcPromotionMemberGroupPlanSchPromoMID As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanSchPromoMDesc As Global.System.Data.DataColumn
        
        Private columnAcPromotionMemberGroupPlanID As Global.System.Data.DataColumn
        
        Private columnSchPromoStartDate As Global.System.Data.DataColumn
        
        Private columnSchPromoEndDate As Global.System.Data.DataColumn
        
        Private columnSchPromoIsAllDayEvent As Global.System.Data.DataColumn
        
        Private columnSchIsConfirmed As Global.System.Data.DataColumn
        
        Private columnSchConfirmBy As Global.System.Data.DataColumn
        
        Private columnSchConfirmDate As Global.System.Data.DataColumn
        
        Private columnSchIsCanceled As Global.System.Data.DataColumn
        
        Private columnSchCancelBy As Global.System.Data.DataColumn
        
        Private columnSchCancelDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Acvw_popAcPromotionMemberGroupPlanSchPromoM"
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
        Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanSchPromoMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanSchPromoMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoIsAllDayEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoIsAllDayEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsConfirmed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsCanceled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChanging As Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChanged As Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionMemberGroupPlanSchPromoMRowDeleting As Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcPromotionMemberGroupPlanSchPromoMRowDeleted As Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcPromotionMemberGroupPlanSchPromoMRow(ByVal row As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcPromotionMemberGroupPlanSchPromoMRow(ByVal AcPromotionMemberGroupPlanSchPromoMID As String, ByVal AcPromotionMemberGroupPlanSchPromoMDesc As String, ByVal AcPromotionMemberGroupPlanID As String, ByVal SchPromoStartDate As Date, ByVal SchPromoEndDate As Date, ByVal SchPromoIsAllDayEvent As String, ByVal SchIsConfirmed As String, ByVal SchConfirmBy As String, ByVal SchConfirmDate As Date, ByVal SchIsCanceled As String, ByVal SchCancelBy As String, ByVal SchCancelDate As Date) As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow
            Dim rowAcvw_popAcPromotionMemberGroupPlanSchPromoMRow As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow = CType(Me.NewRow,Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
            Dim columnValuesArray() As Object = New Object() {AcPromotionMemberGroupPlanSchPromoMID, AcPromotionMemberGroupPlanSchPromoMDesc, AcPromotionMemberGroupPlanID, SchPromoStartDate, SchPromoEndDate, SchPromoIsAllDayEvent, SchIsConfirmed, SchConfirmBy, SchConfirmDate, SchIsCanceled, SchCancelBy, SchCancelDate}
            rowAcvw_popAcPromotionMemberGroupPlanSchPromoMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcPromotionMemberGroupPlanSchPromoMRow)
            Return rowAcvw_popAcPromotionMemberGroupPlanSchPromoMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionMemberGroupPlanSchPromoMID(ByVal AcPromotionMemberGroupPlanSchPromoMID As String) As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow
            Return CType(Me.Rows.Find(New Object() {AcPromotionMemberGroupPlanSchPromoMID}),Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable = CType(MyBase.Clone,Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionMemberGroupPlanSchPromoMID = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMID")
            Me.columnAcPromotionMemberGroupPlanSchPromoMDesc = MyBase.Columns("AcPromotionMemberGroupPlanSchPromoMDesc")
            Me.columnAcPromotionMemberGroupPlanID = MyBase.Columns("AcPromotionMemberGroupPlanID")
            Me.columnSchPromoStartDate = MyBase.Columns("SchPromoStartDate")
            Me.columnSchPromoEndDate = MyBase.Columns("SchPromoEndDate")
            Me.columnSchPromoIsAllDayEvent = MyBase.Columns("SchPromoIsAllDayEvent")
            Me.columnSchIsConfirmed = MyBase.Columns("SchIsConfirmed")
            Me.columnSchConfirmBy = MyBase.Columns("SchConfirmBy")
            Me.columnSchConfirmDate = MyBase.Columns("SchConfirmDate")
            Me.columnSchIsCanceled = MyBase.Columns("SchIsCanceled")
            Me.columnSchCancelBy = MyBase.Columns("SchCancelBy")
            Me.columnSchCancelDate = MyBase.Columns("SchCancelDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionMemberGroupPlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanSchPromoMID)
            Me.columnAcPromotionMemberGroupPlanSchPromoMDesc = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanSchPromoMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanSchPromoMDesc)
            Me.columnAcPromotionMemberGroupPlanID = New Global.System.Data.DataColumn("AcPromotionMemberGroupPlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionMemberGroupPlanID)
            Me.columnSchPromoStartDate = New Global.System.Data.DataColumn("SchPromoStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoStartDate)
            Me.columnSchPromoEndDate = New Global.System.Data.DataColumn("SchPromoEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoEndDate)
            Me.columnSchPromoIsAllDayEvent = New Global.System.Data.DataColumn("SchPromoIsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchPromoIsAllDayEvent)
            Me.columnSchIsConfirmed = New Global.System.Data.DataColumn("SchIsConfirmed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsConfirmed)
            Me.columnSchConfirmBy = New Global.System.Data.DataColumn("SchConfirmBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmBy)
            Me.columnSchConfirmDate = New Global.System.Data.DataColumn("SchConfirmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchConfirmDate)
            Me.columnSchIsCanceled = New Global.System.Data.DataColumn("SchIsCanceled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchIsCanceled)
            Me.columnSchCancelBy = New Global.System.Data.DataColumn("SchCancelBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelBy)
            Me.columnSchCancelDate = New Global.System.Data.DataColumn("SchCancelDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchCancelDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcPromotionMemberGroupPlanSchPromoM", New Global.System.Data.DataColumn() {Me.columnAcPromotionMemberGroupPlanSchPromoMID}, true))
            Me.columnAcPromotionMemberGroupPlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanSchPromoMID.Unique = true
            Me.columnAcPromotionMemberGroupPlanSchPromoMID.MaxLength = 40
            Me.columnAcPromotionMemberGroupPlanSchPromoMDesc.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanSchPromoMDesc.MaxLength = 100
            Me.columnAcPromotionMemberGroupPlanID.AllowDBNull = false
            Me.columnAcPromotionMemberGroupPlanID.MaxLength = 40
            Me.columnSchPromoStartDate.AllowDBNull = false
            Me.columnSchPromoEndDate.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.AllowDBNull = false
            Me.columnSchPromoIsAllDayEvent.MaxLength = 1
            Me.columnSchIsConfirmed.AllowDBNull = false
            Me.columnSchIsConfirmed.MaxLength = 1
            Me.columnSchConfirmBy.MaxLength = 20
            Me.columnSchIsCanceled.AllowDBNull = false
            Me.columnSchIsCanceled.MaxLength = 1
            Me.columnSchCancelBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcPromotionMemberGroupPlanSchPromoMRow() As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow
            Return CType(Me.NewRow,Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcPromotionMemberGroupPlanSchPromoMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChanged(Me, New Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionMemberGroupPlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChanging(Me, New Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionMemberGroupPlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcPromotionMemberGroupPlanSchPromoMRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionMemberGroupPlanSchPromoMRowDeleted(Me, New Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionMemberGroupPlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcPromotionMemberGroupPlanSchPromoMRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcPromotionMemberGroupPlanSchPromoMRowDeleting(Me, New Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEvent(CType(e.Row,Acvw_popAcPromotionMemberGroupPlanSchPromoMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcPromotionMemberGroupPlanSchPromoMRow(ByVal row As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims30550PopAcPromotionMemberGroupPlanSchPromoMDM = New ims30550PopAcPromotionMemberGroupPlanSchPromoMDM()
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
            attribute2.FixedValue = "Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable"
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
    Public Class Acvw_popAcPromotionMemberGroupPlanSchPromoMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_popAcPromotionMemberGroupPlanSchPromoM As Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM = CType(Me.Table,Acvw_popAcPromotionMemberGroupPlanSchPromoMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.AcPromotionMemberGroupPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.AcPromotionMemberGroupPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.AcPromotionMemberGroupPlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.AcPromotionMemberGroupPlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.AcPromotionMemberGroupPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.AcPromotionMemberGroupPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchPromoIsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'Acvw_popAcPromotionMemberGroupPlanSc"& _ 
                            "hPromoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'Acvw_popAcPromotionMemberGroupPlan"& _ 
                            "SchPromoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'Acvw_popAcPromotionMemberGroupPlanSch"& _ 
                            "PromoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'Acvw_popAcPromotionMemberGroupPlanS"& _ 
                            "chPromoM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmByNull()
            Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchConfirmDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchConfirmDateNull()
            Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchConfirmDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelByNull()
            Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchCancelDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchCancelDateNull()
            Me(Me.tableAcvw_popAcPromotionMemberGroupPlanSchPromoM.SchCancelDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcPromotionMemberGroupPlanSchPromoMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcPromotionMemberGroupPlanSchPromoMRow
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

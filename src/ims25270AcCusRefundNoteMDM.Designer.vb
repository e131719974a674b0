'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims25270AcCusRefundNoteMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims25270AcCusRefundNoteMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCusRefundNoteD As AcCusRefundNoteDDataTable
    
    Private tableAcCusRefundNoteFile As AcCusRefundNoteFileDataTable
    
    Private tableAcCusRefundNoteM As AcCusRefundNoteMDataTable
    
    Private tableAcCusRefundNoteMemberPoint As AcCusRefundNoteMemberPointDataTable
    
    Private tableAcCusRefundNoteDSerial As AcCusRefundNoteDSerialDataTable
    
    Private tableAcPostingCusRefundNote As AcPostingCusRefundNoteDataTable
    
    Private tableAcCusRefundNotePay As AcCusRefundNotePayDataTable
    
    Private tableAcCusRefundNoteDBatch As AcCusRefundNoteDBatchDataTable
    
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
            If (Not (ds.Tables("AcCusRefundNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteDDataTable(ds.Tables("AcCusRefundNoteD")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteFileDataTable(ds.Tables("AcCusRefundNoteFile")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteMDataTable(ds.Tables("AcCusRefundNoteM")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteMemberPointDataTable(ds.Tables("AcCusRefundNoteMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteDSerialDataTable(ds.Tables("AcCusRefundNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusRefundNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusRefundNoteDataTable(ds.Tables("AcPostingCusRefundNote")))
            End If
            If (Not (ds.Tables("AcCusRefundNotePay")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNotePayDataTable(ds.Tables("AcCusRefundNotePay")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteDBatchDataTable(ds.Tables("AcCusRefundNoteDBatch")))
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
    Public ReadOnly Property AcCusRefundNoteD() As AcCusRefundNoteDDataTable
        Get
            Return Me.tableAcCusRefundNoteD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusRefundNoteFile() As AcCusRefundNoteFileDataTable
        Get
            Return Me.tableAcCusRefundNoteFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusRefundNoteM() As AcCusRefundNoteMDataTable
        Get
            Return Me.tableAcCusRefundNoteM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusRefundNoteMemberPoint() As AcCusRefundNoteMemberPointDataTable
        Get
            Return Me.tableAcCusRefundNoteMemberPoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusRefundNoteDSerial() As AcCusRefundNoteDSerialDataTable
        Get
            Return Me.tableAcCusRefundNoteDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingCusRefundNote() As AcPostingCusRefundNoteDataTable
        Get
            Return Me.tableAcPostingCusRefundNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusRefundNotePay() As AcCusRefundNotePayDataTable
        Get
            Return Me.tableAcCusRefundNotePay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusRefundNoteDBatch() As AcCusRefundNoteDBatchDataTable
        Get
            Return Me.tableAcCusRefundNoteDBatch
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
        Dim cln As ims25270AcCusRefundNoteMDM = CType(MyBase.Clone,ims25270AcCusRefundNoteMDM)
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
            If (Not (ds.Tables("AcCusRefundNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteDDataTable(ds.Tables("AcCusRefundNoteD")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteFileDataTable(ds.Tables("AcCusRefundNoteFile")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteMDataTable(ds.Tables("AcCusRefundNoteM")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteMemberPointDataTable(ds.Tables("AcCusRefundNoteMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteDSerialDataTable(ds.Tables("AcCusRefundNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusRefundNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusRefundNoteDataTable(ds.Tables("AcPostingCusRefundNote")))
            End If
            If (Not (ds.Tables("AcCusRefundNotePay")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNotePayDataTable(ds.Tables("AcCusRefundNotePay")))
            End If
            If (Not (ds.Tables("AcCusRefundNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusRefundNoteDBatchDataTable(ds.Tables("AcCusRefundNoteDBatch")))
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
        Me.tableAcCusRefundNoteD = CType(MyBase.Tables("AcCusRefundNoteD"),AcCusRefundNoteDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusRefundNoteD) Is Nothing) Then
                Me.tableAcCusRefundNoteD.InitVars
            End If
        End If
        Me.tableAcCusRefundNoteFile = CType(MyBase.Tables("AcCusRefundNoteFile"),AcCusRefundNoteFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusRefundNoteFile) Is Nothing) Then
                Me.tableAcCusRefundNoteFile.InitVars
            End If
        End If
        Me.tableAcCusRefundNoteM = CType(MyBase.Tables("AcCusRefundNoteM"),AcCusRefundNoteMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusRefundNoteM) Is Nothing) Then
                Me.tableAcCusRefundNoteM.InitVars
            End If
        End If
        Me.tableAcCusRefundNoteMemberPoint = CType(MyBase.Tables("AcCusRefundNoteMemberPoint"),AcCusRefundNoteMemberPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusRefundNoteMemberPoint) Is Nothing) Then
                Me.tableAcCusRefundNoteMemberPoint.InitVars
            End If
        End If
        Me.tableAcCusRefundNoteDSerial = CType(MyBase.Tables("AcCusRefundNoteDSerial"),AcCusRefundNoteDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusRefundNoteDSerial) Is Nothing) Then
                Me.tableAcCusRefundNoteDSerial.InitVars
            End If
        End If
        Me.tableAcPostingCusRefundNote = CType(MyBase.Tables("AcPostingCusRefundNote"),AcPostingCusRefundNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingCusRefundNote) Is Nothing) Then
                Me.tableAcPostingCusRefundNote.InitVars
            End If
        End If
        Me.tableAcCusRefundNotePay = CType(MyBase.Tables("AcCusRefundNotePay"),AcCusRefundNotePayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusRefundNotePay) Is Nothing) Then
                Me.tableAcCusRefundNotePay.InitVars
            End If
        End If
        Me.tableAcCusRefundNoteDBatch = CType(MyBase.Tables("AcCusRefundNoteDBatch"),AcCusRefundNoteDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusRefundNoteDBatch) Is Nothing) Then
                Me.tableAcCusRefundNoteDBatch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims25270AcCusRefundNoteMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusRefundNoteD = New AcCusRefundNoteDDataTable()
        MyBase.Tables.Add(Me.tableAcCusRefundNoteD)
        Me.tableAcCusRefundNoteFile = New AcCusRefundNoteFileDataTable()
        MyBase.Tables.Add(Me.tableAcCusRefundNoteFile)
        Me.tableAcCusRefundNoteM = New AcCusRefundNoteMDataTable()
        MyBase.Tables.Add(Me.tableAcCusRefundNoteM)
        Me.tableAcCusRefundNoteMemberPoint = New AcCusRefundNoteMemberPointDataTable()
        MyBase.Tables.Add(Me.tableAcCusRefundNoteMemberPoint)
        Me.tableAcCusRefundNoteDSerial = New AcCusRefundNoteDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcCusRefundNoteDSerial)
        Me.tableAcPostingCusRefundNote = New AcPostingCusRefundNoteDataTable()
        MyBase.Tables.Add(Me.tableAcPostingCusRefundNote)
        Me.tableAcCusRefundNotePay = New AcCusRefundNotePayDataTable()
        MyBase.Tables.Add(Me.tableAcCusRefundNotePay)
        Me.tableAcCusRefundNoteDBatch = New AcCusRefundNoteDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcCusRefundNoteDBatch)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusRefundNoteD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusRefundNoteFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusRefundNoteM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusRefundNoteMemberPoint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusRefundNoteDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingCusRefundNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusRefundNotePay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusRefundNoteDBatch() As Boolean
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
        Dim ds As ims25270AcCusRefundNoteMDM = New ims25270AcCusRefundNoteMDM()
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
End Class

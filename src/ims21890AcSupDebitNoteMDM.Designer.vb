'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21890AcSupDebitNoteMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21890AcSupDebitNoteMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcSupDebitNoteD As AcSupDebitNoteDDataTable
    
    Private tableAcSupDebitNoteFile As AcSupDebitNoteFileDataTable
    
    Private tableAcSupDebitNoteM As AcSupDebitNoteMDataTable
    
    Private tableAcSupDebitNoteDSerial As AcSupDebitNoteDSerialDataTable
    
    Private tableAcPostingSupDebitNote As AcPostingSupDebitNoteDataTable
    
    Private tableAcSupDebitNoteAdvanceCostD As AcSupDebitNoteAdvanceCostDDataTable
    
    Private tableAcSupDebitNoteAdvanceCostM As AcSupDebitNoteAdvanceCostMDataTable
    
    Private tableAcSupDebitNoteDBatch As AcSupDebitNoteDBatchDataTable
    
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
            If (Not (ds.Tables("AcSupDebitNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteDDataTable(ds.Tables("AcSupDebitNoteD")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteFileDataTable(ds.Tables("AcSupDebitNoteFile")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteMDataTable(ds.Tables("AcSupDebitNoteM")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteDSerialDataTable(ds.Tables("AcSupDebitNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupDebitNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupDebitNoteDataTable(ds.Tables("AcPostingSupDebitNote")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteAdvanceCostDDataTable(ds.Tables("AcSupDebitNoteAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteAdvanceCostMDataTable(ds.Tables("AcSupDebitNoteAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteDBatchDataTable(ds.Tables("AcSupDebitNoteDBatch")))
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
    Public ReadOnly Property AcSupDebitNoteD() As AcSupDebitNoteDDataTable
        Get
            Return Me.tableAcSupDebitNoteD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupDebitNoteFile() As AcSupDebitNoteFileDataTable
        Get
            Return Me.tableAcSupDebitNoteFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupDebitNoteM() As AcSupDebitNoteMDataTable
        Get
            Return Me.tableAcSupDebitNoteM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupDebitNoteDSerial() As AcSupDebitNoteDSerialDataTable
        Get
            Return Me.tableAcSupDebitNoteDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingSupDebitNote() As AcPostingSupDebitNoteDataTable
        Get
            Return Me.tableAcPostingSupDebitNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupDebitNoteAdvanceCostD() As AcSupDebitNoteAdvanceCostDDataTable
        Get
            Return Me.tableAcSupDebitNoteAdvanceCostD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupDebitNoteAdvanceCostM() As AcSupDebitNoteAdvanceCostMDataTable
        Get
            Return Me.tableAcSupDebitNoteAdvanceCostM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcSupDebitNoteDBatch() As AcSupDebitNoteDBatchDataTable
        Get
            Return Me.tableAcSupDebitNoteDBatch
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
        Dim cln As ims21890AcSupDebitNoteMDM = CType(MyBase.Clone,ims21890AcSupDebitNoteMDM)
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
            If (Not (ds.Tables("AcSupDebitNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteDDataTable(ds.Tables("AcSupDebitNoteD")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteFileDataTable(ds.Tables("AcSupDebitNoteFile")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteMDataTable(ds.Tables("AcSupDebitNoteM")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteDSerialDataTable(ds.Tables("AcSupDebitNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingSupDebitNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingSupDebitNoteDataTable(ds.Tables("AcPostingSupDebitNote")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteAdvanceCostD")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteAdvanceCostDDataTable(ds.Tables("AcSupDebitNoteAdvanceCostD")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteAdvanceCostM")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteAdvanceCostMDataTable(ds.Tables("AcSupDebitNoteAdvanceCostM")))
            End If
            If (Not (ds.Tables("AcSupDebitNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcSupDebitNoteDBatchDataTable(ds.Tables("AcSupDebitNoteDBatch")))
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
        Me.tableAcSupDebitNoteD = CType(MyBase.Tables("AcSupDebitNoteD"),AcSupDebitNoteDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupDebitNoteD) Is Nothing) Then
                Me.tableAcSupDebitNoteD.InitVars
            End If
        End If
        Me.tableAcSupDebitNoteFile = CType(MyBase.Tables("AcSupDebitNoteFile"),AcSupDebitNoteFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupDebitNoteFile) Is Nothing) Then
                Me.tableAcSupDebitNoteFile.InitVars
            End If
        End If
        Me.tableAcSupDebitNoteM = CType(MyBase.Tables("AcSupDebitNoteM"),AcSupDebitNoteMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupDebitNoteM) Is Nothing) Then
                Me.tableAcSupDebitNoteM.InitVars
            End If
        End If
        Me.tableAcSupDebitNoteDSerial = CType(MyBase.Tables("AcSupDebitNoteDSerial"),AcSupDebitNoteDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupDebitNoteDSerial) Is Nothing) Then
                Me.tableAcSupDebitNoteDSerial.InitVars
            End If
        End If
        Me.tableAcPostingSupDebitNote = CType(MyBase.Tables("AcPostingSupDebitNote"),AcPostingSupDebitNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingSupDebitNote) Is Nothing) Then
                Me.tableAcPostingSupDebitNote.InitVars
            End If
        End If
        Me.tableAcSupDebitNoteAdvanceCostD = CType(MyBase.Tables("AcSupDebitNoteAdvanceCostD"),AcSupDebitNoteAdvanceCostDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupDebitNoteAdvanceCostD) Is Nothing) Then
                Me.tableAcSupDebitNoteAdvanceCostD.InitVars
            End If
        End If
        Me.tableAcSupDebitNoteAdvanceCostM = CType(MyBase.Tables("AcSupDebitNoteAdvanceCostM"),AcSupDebitNoteAdvanceCostMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupDebitNoteAdvanceCostM) Is Nothing) Then
                Me.tableAcSupDebitNoteAdvanceCostM.InitVars
            End If
        End If
        Me.tableAcSupDebitNoteDBatch = CType(MyBase.Tables("AcSupDebitNoteDBatch"),AcSupDebitNoteDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcSupDebitNoteDBatch) Is Nothing) Then
                Me.tableAcSupDebitNoteDBatch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21890AcSupDebitNoteMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcSupDebitNoteD = New AcSupDebitNoteDDataTable()
        MyBase.Tables.Add(Me.tableAcSupDebitNoteD)
        Me.tableAcSupDebitNoteFile = New AcSupDebitNoteFileDataTable()
        MyBase.Tables.Add(Me.tableAcSupDebitNoteFile)
        Me.tableAcSupDebitNoteM = New AcSupDebitNoteMDataTable()
        MyBase.Tables.Add(Me.tableAcSupDebitNoteM)
        Me.tableAcSupDebitNoteDSerial = New AcSupDebitNoteDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcSupDebitNoteDSerial)
        Me.tableAcPostingSupDebitNote = New AcPostingSupDebitNoteDataTable()
        MyBase.Tables.Add(Me.tableAcPostingSupDebitNote)
        Me.tableAcSupDebitNoteAdvanceCostD = New AcSupDebitNoteAdvanceCostDDataTable()
        MyBase.Tables.Add(Me.tableAcSupDebitNoteAdvanceCostD)
        Me.tableAcSupDebitNoteAdvanceCostM = New AcSupDebitNoteAdvanceCostMDataTable()
        MyBase.Tables.Add(Me.tableAcSupDebitNoteAdvanceCostM)
        Me.tableAcSupDebitNoteDBatch = New AcSupDebitNoteDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcSupDebitNoteDBatch)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupDebitNoteD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupDebitNoteFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupDebitNoteM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupDebitNoteDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingSupDebitNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupDebitNoteAdvanceCostD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupDebitNoteAdvanceCostM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcSupDebitNoteDBatch() As Boolean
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
        Dim ds As ims21890AcSupDebitNoteMDM = New ims21890AcSupDebitNoteMDM()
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

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21880AcCusDebitNoteMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21880AcCusDebitNoteMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCusDebitNoteD As AcCusDebitNoteDDataTable
    
    Private tableAcCusDebitNoteFile As AcCusDebitNoteFileDataTable
    
    Private tableAcCusDebitNoteM As AcCusDebitNoteMDataTable
    
    Private tableAcCusDebitNoteMemberPoint As AcCusDebitNoteMemberPointDataTable
    
    Private tableAcCusDebitNoteDSerial As AcCusDebitNoteDSerialDataTable
    
    Private tableAcPostingCusDebitNote As AcPostingCusDebitNoteDataTable
    
    Private tableAcCusDebitNoteDBatch As AcCusDebitNoteDBatchDataTable
    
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
            If (Not (ds.Tables("AcCusDebitNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteDDataTable(ds.Tables("AcCusDebitNoteD")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteFileDataTable(ds.Tables("AcCusDebitNoteFile")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteMDataTable(ds.Tables("AcCusDebitNoteM")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteMemberPointDataTable(ds.Tables("AcCusDebitNoteMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteDSerialDataTable(ds.Tables("AcCusDebitNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusDebitNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusDebitNoteDataTable(ds.Tables("AcPostingCusDebitNote")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteDBatchDataTable(ds.Tables("AcCusDebitNoteDBatch")))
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
    Public ReadOnly Property AcCusDebitNoteD() As AcCusDebitNoteDDataTable
        Get
            Return Me.tableAcCusDebitNoteD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDebitNoteFile() As AcCusDebitNoteFileDataTable
        Get
            Return Me.tableAcCusDebitNoteFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDebitNoteM() As AcCusDebitNoteMDataTable
        Get
            Return Me.tableAcCusDebitNoteM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDebitNoteMemberPoint() As AcCusDebitNoteMemberPointDataTable
        Get
            Return Me.tableAcCusDebitNoteMemberPoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDebitNoteDSerial() As AcCusDebitNoteDSerialDataTable
        Get
            Return Me.tableAcCusDebitNoteDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingCusDebitNote() As AcPostingCusDebitNoteDataTable
        Get
            Return Me.tableAcPostingCusDebitNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusDebitNoteDBatch() As AcCusDebitNoteDBatchDataTable
        Get
            Return Me.tableAcCusDebitNoteDBatch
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
        Dim cln As ims21880AcCusDebitNoteMDM = CType(MyBase.Clone,ims21880AcCusDebitNoteMDM)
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
            If (Not (ds.Tables("AcCusDebitNoteD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteDDataTable(ds.Tables("AcCusDebitNoteD")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteFileDataTable(ds.Tables("AcCusDebitNoteFile")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteMDataTable(ds.Tables("AcCusDebitNoteM")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteMemberPointDataTable(ds.Tables("AcCusDebitNoteMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteDSerialDataTable(ds.Tables("AcCusDebitNoteDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusDebitNote")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusDebitNoteDataTable(ds.Tables("AcPostingCusDebitNote")))
            End If
            If (Not (ds.Tables("AcCusDebitNoteDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusDebitNoteDBatchDataTable(ds.Tables("AcCusDebitNoteDBatch")))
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
        Me.tableAcCusDebitNoteD = CType(MyBase.Tables("AcCusDebitNoteD"),AcCusDebitNoteDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDebitNoteD) Is Nothing) Then
                Me.tableAcCusDebitNoteD.InitVars
            End If
        End If
        Me.tableAcCusDebitNoteFile = CType(MyBase.Tables("AcCusDebitNoteFile"),AcCusDebitNoteFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDebitNoteFile) Is Nothing) Then
                Me.tableAcCusDebitNoteFile.InitVars
            End If
        End If
        Me.tableAcCusDebitNoteM = CType(MyBase.Tables("AcCusDebitNoteM"),AcCusDebitNoteMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDebitNoteM) Is Nothing) Then
                Me.tableAcCusDebitNoteM.InitVars
            End If
        End If
        Me.tableAcCusDebitNoteMemberPoint = CType(MyBase.Tables("AcCusDebitNoteMemberPoint"),AcCusDebitNoteMemberPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDebitNoteMemberPoint) Is Nothing) Then
                Me.tableAcCusDebitNoteMemberPoint.InitVars
            End If
        End If
        Me.tableAcCusDebitNoteDSerial = CType(MyBase.Tables("AcCusDebitNoteDSerial"),AcCusDebitNoteDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDebitNoteDSerial) Is Nothing) Then
                Me.tableAcCusDebitNoteDSerial.InitVars
            End If
        End If
        Me.tableAcPostingCusDebitNote = CType(MyBase.Tables("AcPostingCusDebitNote"),AcPostingCusDebitNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingCusDebitNote) Is Nothing) Then
                Me.tableAcPostingCusDebitNote.InitVars
            End If
        End If
        Me.tableAcCusDebitNoteDBatch = CType(MyBase.Tables("AcCusDebitNoteDBatch"),AcCusDebitNoteDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusDebitNoteDBatch) Is Nothing) Then
                Me.tableAcCusDebitNoteDBatch.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21880AcCusDebitNoteMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusDebitNoteD = New AcCusDebitNoteDDataTable
        MyBase.Tables.Add(Me.tableAcCusDebitNoteD)
        Me.tableAcCusDebitNoteFile = New AcCusDebitNoteFileDataTable
        MyBase.Tables.Add(Me.tableAcCusDebitNoteFile)
        Me.tableAcCusDebitNoteM = New AcCusDebitNoteMDataTable
        MyBase.Tables.Add(Me.tableAcCusDebitNoteM)
        Me.tableAcCusDebitNoteMemberPoint = New AcCusDebitNoteMemberPointDataTable
        MyBase.Tables.Add(Me.tableAcCusDebitNoteMemberPoint)
        Me.tableAcCusDebitNoteDSerial = New AcCusDebitNoteDSerialDataTable
        MyBase.Tables.Add(Me.tableAcCusDebitNoteDSerial)
        Me.tableAcPostingCusDebitNote = New AcPostingCusDebitNoteDataTable
        MyBase.Tables.Add(Me.tableAcPostingCusDebitNote)
        Me.tableAcCusDebitNoteDBatch = New AcCusDebitNoteDBatchDataTable
        MyBase.Tables.Add(Me.tableAcCusDebitNoteDBatch)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDebitNoteD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDebitNoteFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDebitNoteM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDebitNoteMemberPoint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDebitNoteDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingCusDebitNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusDebitNoteDBatch() As Boolean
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
        Dim ds As ims21880AcCusDebitNoteMDM = New ims21880AcCusDebitNoteMDM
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
End Class

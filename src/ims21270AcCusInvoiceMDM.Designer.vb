'''<summary>
'''Represents a strongly typed in-memory cache of ims21270AcCusInvoiceMDM data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims21270AcCusInvoiceMDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCusInvoiceD As AcCusInvoiceDDataTable
    
    Private tableAcCusInvoiceFile As AcCusInvoiceFileDataTable
    
    Private tableAcCusInvoiceM As AcCusInvoiceMDataTable
    
    Private tableAcCusInvoiceMemberPoint As AcCusInvoiceMemberPointDataTable
    
    Private tableAcCusInvoiceDSerial As AcCusInvoiceDSerialDataTable
    
    Private tableAcCusInvoiceDBOM As AcCusInvoiceDBOMDataTable
    
    Private tableAcPostingCusInvoice As AcPostingCusInvoiceDataTable
    
    Private tableAcCusInvoiceTintFilm As AcCusInvoiceTintFilmDataTable
    
    Private tableAcCusInvoiceDBatch As AcCusInvoiceDBatchDataTable
    
    Private tableAcCusInvoiceDOpticalLens As AcCusInvoiceDOpticalLensDataTable
    
    Private tableAcCusInvoiceDOpticalContactLens As AcCusInvoiceDOpticalContactLensDataTable
    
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
            If (Not (ds.Tables("AcCusInvoiceD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDDataTable(ds.Tables("AcCusInvoiceD")))
            End If
            If (Not (ds.Tables("AcCusInvoiceFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceFileDataTable(ds.Tables("AcCusInvoiceFile")))
            End If
            If (Not (ds.Tables("AcCusInvoiceM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceMDataTable(ds.Tables("AcCusInvoiceM")))
            End If
            If (Not (ds.Tables("AcCusInvoiceMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceMemberPointDataTable(ds.Tables("AcCusInvoiceMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDSerialDataTable(ds.Tables("AcCusInvoiceDSerial")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDBOM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDBOMDataTable(ds.Tables("AcCusInvoiceDBOM")))
            End If
            If (Not (ds.Tables("AcPostingCusInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusInvoiceDataTable(ds.Tables("AcPostingCusInvoice")))
            End If
            If (Not (ds.Tables("AcCusInvoiceTintFilm")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceTintFilmDataTable(ds.Tables("AcCusInvoiceTintFilm")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDBatchDataTable(ds.Tables("AcCusInvoiceDBatch")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDOpticalLensDataTable(ds.Tables("AcCusInvoiceDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDOpticalContactLensDataTable(ds.Tables("AcCusInvoiceDOpticalContactLens")))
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
    Public ReadOnly Property AcCusInvoiceD() As AcCusInvoiceDDataTable
        Get
            Return Me.tableAcCusInvoiceD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceFile() As AcCusInvoiceFileDataTable
        Get
            Return Me.tableAcCusInvoiceFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceM() As AcCusInvoiceMDataTable
        Get
            Return Me.tableAcCusInvoiceM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceMemberPoint() As AcCusInvoiceMemberPointDataTable
        Get
            Return Me.tableAcCusInvoiceMemberPoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceDSerial() As AcCusInvoiceDSerialDataTable
        Get
            Return Me.tableAcCusInvoiceDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceDBOM() As AcCusInvoiceDBOMDataTable
        Get
            Return Me.tableAcCusInvoiceDBOM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingCusInvoice() As AcPostingCusInvoiceDataTable
        Get
            Return Me.tableAcPostingCusInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceTintFilm() As AcCusInvoiceTintFilmDataTable
        Get
            Return Me.tableAcCusInvoiceTintFilm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceDBatch() As AcCusInvoiceDBatchDataTable
        Get
            Return Me.tableAcCusInvoiceDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceDOpticalLens() As AcCusInvoiceDOpticalLensDataTable
        Get
            Return Me.tableAcCusInvoiceDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCusInvoiceDOpticalContactLens() As AcCusInvoiceDOpticalContactLensDataTable
        Get
            Return Me.tableAcCusInvoiceDOpticalContactLens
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
        Dim cln As ims21270AcCusInvoiceMDM = CType(MyBase.Clone,ims21270AcCusInvoiceMDM)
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
            If (Not (ds.Tables("AcCusInvoiceD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDDataTable(ds.Tables("AcCusInvoiceD")))
            End If
            If (Not (ds.Tables("AcCusInvoiceFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceFileDataTable(ds.Tables("AcCusInvoiceFile")))
            End If
            If (Not (ds.Tables("AcCusInvoiceM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceMDataTable(ds.Tables("AcCusInvoiceM")))
            End If
            If (Not (ds.Tables("AcCusInvoiceMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceMemberPointDataTable(ds.Tables("AcCusInvoiceMemberPoint")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDSerialDataTable(ds.Tables("AcCusInvoiceDSerial")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDBOM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDBOMDataTable(ds.Tables("AcCusInvoiceDBOM")))
            End If
            If (Not (ds.Tables("AcPostingCusInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusInvoiceDataTable(ds.Tables("AcPostingCusInvoice")))
            End If
            If (Not (ds.Tables("AcCusInvoiceTintFilm")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceTintFilmDataTable(ds.Tables("AcCusInvoiceTintFilm")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDBatchDataTable(ds.Tables("AcCusInvoiceDBatch")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDOpticalLensDataTable(ds.Tables("AcCusInvoiceDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCusInvoiceDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCusInvoiceDOpticalContactLensDataTable(ds.Tables("AcCusInvoiceDOpticalContactLens")))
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
        Me.tableAcCusInvoiceD = CType(MyBase.Tables("AcCusInvoiceD"),AcCusInvoiceDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceD) Is Nothing) Then
                Me.tableAcCusInvoiceD.InitVars
            End If
        End If
        Me.tableAcCusInvoiceFile = CType(MyBase.Tables("AcCusInvoiceFile"),AcCusInvoiceFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceFile) Is Nothing) Then
                Me.tableAcCusInvoiceFile.InitVars
            End If
        End If
        Me.tableAcCusInvoiceM = CType(MyBase.Tables("AcCusInvoiceM"),AcCusInvoiceMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceM) Is Nothing) Then
                Me.tableAcCusInvoiceM.InitVars
            End If
        End If
        Me.tableAcCusInvoiceMemberPoint = CType(MyBase.Tables("AcCusInvoiceMemberPoint"),AcCusInvoiceMemberPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceMemberPoint) Is Nothing) Then
                Me.tableAcCusInvoiceMemberPoint.InitVars
            End If
        End If
        Me.tableAcCusInvoiceDSerial = CType(MyBase.Tables("AcCusInvoiceDSerial"),AcCusInvoiceDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceDSerial) Is Nothing) Then
                Me.tableAcCusInvoiceDSerial.InitVars
            End If
        End If
        Me.tableAcCusInvoiceDBOM = CType(MyBase.Tables("AcCusInvoiceDBOM"),AcCusInvoiceDBOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceDBOM) Is Nothing) Then
                Me.tableAcCusInvoiceDBOM.InitVars
            End If
        End If
        Me.tableAcPostingCusInvoice = CType(MyBase.Tables("AcPostingCusInvoice"),AcPostingCusInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingCusInvoice) Is Nothing) Then
                Me.tableAcPostingCusInvoice.InitVars
            End If
        End If
        Me.tableAcCusInvoiceTintFilm = CType(MyBase.Tables("AcCusInvoiceTintFilm"),AcCusInvoiceTintFilmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceTintFilm) Is Nothing) Then
                Me.tableAcCusInvoiceTintFilm.InitVars
            End If
        End If
        Me.tableAcCusInvoiceDBatch = CType(MyBase.Tables("AcCusInvoiceDBatch"),AcCusInvoiceDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceDBatch) Is Nothing) Then
                Me.tableAcCusInvoiceDBatch.InitVars
            End If
        End If
        Me.tableAcCusInvoiceDOpticalLens = CType(MyBase.Tables("AcCusInvoiceDOpticalLens"),AcCusInvoiceDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceDOpticalLens) Is Nothing) Then
                Me.tableAcCusInvoiceDOpticalLens.InitVars
            End If
        End If
        Me.tableAcCusInvoiceDOpticalContactLens = CType(MyBase.Tables("AcCusInvoiceDOpticalContactLens"),AcCusInvoiceDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCusInvoiceDOpticalContactLens) Is Nothing) Then
                Me.tableAcCusInvoiceDOpticalContactLens.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims21270AcCusInvoiceMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCusInvoiceD = New AcCusInvoiceDDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceD)
        Me.tableAcCusInvoiceFile = New AcCusInvoiceFileDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceFile)
        Me.tableAcCusInvoiceM = New AcCusInvoiceMDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceM)
        Me.tableAcCusInvoiceMemberPoint = New AcCusInvoiceMemberPointDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceMemberPoint)
        Me.tableAcCusInvoiceDSerial = New AcCusInvoiceDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceDSerial)
        Me.tableAcCusInvoiceDBOM = New AcCusInvoiceDBOMDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceDBOM)
        Me.tableAcPostingCusInvoice = New AcPostingCusInvoiceDataTable()
        MyBase.Tables.Add(Me.tableAcPostingCusInvoice)
        Me.tableAcCusInvoiceTintFilm = New AcCusInvoiceTintFilmDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceTintFilm)
        Me.tableAcCusInvoiceDBatch = New AcCusInvoiceDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceDBatch)
        Me.tableAcCusInvoiceDOpticalLens = New AcCusInvoiceDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceDOpticalLens)
        Me.tableAcCusInvoiceDOpticalContactLens = New AcCusInvoiceDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcCusInvoiceDOpticalContactLens)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceMemberPoint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceDBOM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingCusInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceTintFilm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCusInvoiceDOpticalContactLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ims20940AcCashSalesDM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Private tableAcCSMPayment As AcCSMPaymentDataTable
    
    Private tableAcCSM As AcCSMDataTable
    
    Private tableAcCSD As AcCSDDataTable
    
    Private tableAcCsmMemberPoint As AcCsmMemberPointDataTable
    
    Private tableAcCSDSerial As AcCSDSerialDataTable
    
    Private tableAcPostingCusCashSales As AcPostingCusCashSalesDataTable
    
    Private tableAcCSMTintFilm As AcCSMTintFilmDataTable
    
    Private tableAcCSDBatch As AcCSDBatchDataTable
    
    Private tableAcCSDOpticalLens As AcCSDOpticalLensDataTable
    
    Private tableAcCSDOpticalContactLens As AcCSDOpticalContactLensDataTable
    
    Private tableAcCSDBOM As AcCSDBOMDataTable
    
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
            If (Not (ds.Tables("AcCSMPayment")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMPaymentDataTable(ds.Tables("AcCSMPayment")))
            End If
            If (Not (ds.Tables("AcCSM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMDataTable(ds.Tables("AcCSM")))
            End If
            If (Not (ds.Tables("AcCSD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDDataTable(ds.Tables("AcCSD")))
            End If
            If (Not (ds.Tables("AcCsmMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCsmMemberPointDataTable(ds.Tables("AcCsmMemberPoint")))
            End If
            If (Not (ds.Tables("AcCSDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDSerialDataTable(ds.Tables("AcCSDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusCashSales")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusCashSalesDataTable(ds.Tables("AcPostingCusCashSales")))
            End If
            If (Not (ds.Tables("AcCSMTintFilm")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMTintFilmDataTable(ds.Tables("AcCSMTintFilm")))
            End If
            If (Not (ds.Tables("AcCSDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDBatchDataTable(ds.Tables("AcCSDBatch")))
            End If
            If (Not (ds.Tables("AcCSDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDOpticalLensDataTable(ds.Tables("AcCSDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCSDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDOpticalContactLensDataTable(ds.Tables("AcCSDOpticalContactLens")))
            End If
            If (Not (ds.Tables("AcCSDBOM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDBOMDataTable(ds.Tables("AcCSDBOM")))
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
    Public ReadOnly Property AcCSMPayment() As AcCSMPaymentDataTable
        Get
            Return Me.tableAcCSMPayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSM() As AcCSMDataTable
        Get
            Return Me.tableAcCSM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSD() As AcCSDDataTable
        Get
            Return Me.tableAcCSD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCsmMemberPoint() As AcCsmMemberPointDataTable
        Get
            Return Me.tableAcCsmMemberPoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSDSerial() As AcCSDSerialDataTable
        Get
            Return Me.tableAcCSDSerial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcPostingCusCashSales() As AcPostingCusCashSalesDataTable
        Get
            Return Me.tableAcPostingCusCashSales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSMTintFilm() As AcCSMTintFilmDataTable
        Get
            Return Me.tableAcCSMTintFilm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSDBatch() As AcCSDBatchDataTable
        Get
            Return Me.tableAcCSDBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSDOpticalLens() As AcCSDOpticalLensDataTable
        Get
            Return Me.tableAcCSDOpticalLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSDOpticalContactLens() As AcCSDOpticalContactLensDataTable
        Get
            Return Me.tableAcCSDOpticalContactLens
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcCSDBOM() As AcCSDBOMDataTable
        Get
            Return Me.tableAcCSDBOM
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
        Dim cln As ims20940AcCashSalesDM = CType(MyBase.Clone,ims20940AcCashSalesDM)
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
            If (Not (ds.Tables("AcCSMPayment")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMPaymentDataTable(ds.Tables("AcCSMPayment")))
            End If
            If (Not (ds.Tables("AcCSM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMDataTable(ds.Tables("AcCSM")))
            End If
            If (Not (ds.Tables("AcCSD")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDDataTable(ds.Tables("AcCSD")))
            End If
            If (Not (ds.Tables("AcCsmMemberPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AcCsmMemberPointDataTable(ds.Tables("AcCsmMemberPoint")))
            End If
            If (Not (ds.Tables("AcCSDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDSerialDataTable(ds.Tables("AcCSDSerial")))
            End If
            If (Not (ds.Tables("AcPostingCusCashSales")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingCusCashSalesDataTable(ds.Tables("AcPostingCusCashSales")))
            End If
            If (Not (ds.Tables("AcCSMTintFilm")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSMTintFilmDataTable(ds.Tables("AcCSMTintFilm")))
            End If
            If (Not (ds.Tables("AcCSDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDBatchDataTable(ds.Tables("AcCSDBatch")))
            End If
            If (Not (ds.Tables("AcCSDOpticalLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDOpticalLensDataTable(ds.Tables("AcCSDOpticalLens")))
            End If
            If (Not (ds.Tables("AcCSDOpticalContactLens")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDOpticalContactLensDataTable(ds.Tables("AcCSDOpticalContactLens")))
            End If
            If (Not (ds.Tables("AcCSDBOM")) Is Nothing) Then
                MyBase.Tables.Add(New AcCSDBOMDataTable(ds.Tables("AcCSDBOM")))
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
        Me.tableAcCSMPayment = CType(MyBase.Tables("AcCSMPayment"),AcCSMPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMPayment) Is Nothing) Then
                Me.tableAcCSMPayment.InitVars
            End If
        End If
        Me.tableAcCSM = CType(MyBase.Tables("AcCSM"),AcCSMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSM) Is Nothing) Then
                Me.tableAcCSM.InitVars
            End If
        End If
        Me.tableAcCSD = CType(MyBase.Tables("AcCSD"),AcCSDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSD) Is Nothing) Then
                Me.tableAcCSD.InitVars
            End If
        End If
        Me.tableAcCsmMemberPoint = CType(MyBase.Tables("AcCsmMemberPoint"),AcCsmMemberPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCsmMemberPoint) Is Nothing) Then
                Me.tableAcCsmMemberPoint.InitVars
            End If
        End If
        Me.tableAcCSDSerial = CType(MyBase.Tables("AcCSDSerial"),AcCSDSerialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDSerial) Is Nothing) Then
                Me.tableAcCSDSerial.InitVars
            End If
        End If
        Me.tableAcPostingCusCashSales = CType(MyBase.Tables("AcPostingCusCashSales"),AcPostingCusCashSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcPostingCusCashSales) Is Nothing) Then
                Me.tableAcPostingCusCashSales.InitVars
            End If
        End If
        Me.tableAcCSMTintFilm = CType(MyBase.Tables("AcCSMTintFilm"),AcCSMTintFilmDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSMTintFilm) Is Nothing) Then
                Me.tableAcCSMTintFilm.InitVars
            End If
        End If
        Me.tableAcCSDBatch = CType(MyBase.Tables("AcCSDBatch"),AcCSDBatchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDBatch) Is Nothing) Then
                Me.tableAcCSDBatch.InitVars
            End If
        End If
        Me.tableAcCSDOpticalLens = CType(MyBase.Tables("AcCSDOpticalLens"),AcCSDOpticalLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDOpticalLens) Is Nothing) Then
                Me.tableAcCSDOpticalLens.InitVars
            End If
        End If
        Me.tableAcCSDOpticalContactLens = CType(MyBase.Tables("AcCSDOpticalContactLens"),AcCSDOpticalContactLensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDOpticalContactLens) Is Nothing) Then
                Me.tableAcCSDOpticalContactLens.InitVars
            End If
        End If
        Me.tableAcCSDBOM = CType(MyBase.Tables("AcCSDBOM"),AcCSDBOMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcCSDBOM) Is Nothing) Then
                Me.tableAcCSDBOM.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ims20940AcCashSalesDM"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcCSMPayment = New AcCSMPaymentDataTable()
        MyBase.Tables.Add(Me.tableAcCSMPayment)
        Me.tableAcCSM = New AcCSMDataTable()
        MyBase.Tables.Add(Me.tableAcCSM)
        Me.tableAcCSD = New AcCSDDataTable()
        MyBase.Tables.Add(Me.tableAcCSD)
        Me.tableAcCsmMemberPoint = New AcCsmMemberPointDataTable()
        MyBase.Tables.Add(Me.tableAcCsmMemberPoint)
        Me.tableAcCSDSerial = New AcCSDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcCSDSerial)
        Me.tableAcPostingCusCashSales = New AcPostingCusCashSalesDataTable()
        MyBase.Tables.Add(Me.tableAcPostingCusCashSales)
        Me.tableAcCSMTintFilm = New AcCSMTintFilmDataTable()
        MyBase.Tables.Add(Me.tableAcCSMTintFilm)
        Me.tableAcCSDBatch = New AcCSDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcCSDBatch)
        Me.tableAcCSDOpticalLens = New AcCSDOpticalLensDataTable()
        MyBase.Tables.Add(Me.tableAcCSDOpticalLens)
        Me.tableAcCSDOpticalContactLens = New AcCSDOpticalContactLensDataTable()
        MyBase.Tables.Add(Me.tableAcCSDOpticalContactLens)
        Me.tableAcCSDBOM = New AcCSDBOMDataTable()
        MyBase.Tables.Add(Me.tableAcCSDBOM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSMPayment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCsmMemberPoint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSDSerial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcPostingCusCashSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSMTintFilm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSDBatch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSDOpticalLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSDOpticalContactLens() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAcCSDBOM() As Boolean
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
        Dim ds As ims20940AcCashSalesDM = New ims20940AcCashSalesDM()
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

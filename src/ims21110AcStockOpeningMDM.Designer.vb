Option Strict Off
Option Explicit On

<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),
 Global.System.Xml.Serialization.XmlRootAttribute("ims21110AcStockOpeningMDM"),
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>
Partial Public Class ims21110AcStockOpeningMDM
    Inherits Global.System.Data.DataSet

    Private tableAcStockOpeningD As AcStockOpeningDDataTable

    Private tableAcStockOpeningFile As AcStockOpeningFileDataTable

    Private tableAcStockOpeningM As AcStockOpeningMDataTable

    Private tableAcStockOpeningDSerial As AcStockOpeningDSerialDataTable

    Private tableAcPostingStockOpening As AcPostingStockOpeningDataTable

    Private tableAcStockOpeningDBatch As AcStockOpeningDBatchDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AcStockOpeningD")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningDDataTable(ds.Tables("AcStockOpeningD")))
            End If
            If (Not (ds.Tables("AcStockOpeningFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningFileDataTable(ds.Tables("AcStockOpeningFile")))
            End If
            If (Not (ds.Tables("AcStockOpeningM")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningMDataTable(ds.Tables("AcStockOpeningM")))
            End If
            If (Not (ds.Tables("AcStockOpeningDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningDSerialDataTable(ds.Tables("AcStockOpeningDSerial")))
            End If
            If (Not (ds.Tables("AcPostingStockOpening")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingStockOpeningDataTable(ds.Tables("AcPostingStockOpening")))
            End If
            If (Not (ds.Tables("AcStockOpeningDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningDBatchDataTable(ds.Tables("AcStockOpeningDBatch")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcStockOpeningD As AcStockOpeningDDataTable
        Get
            Return Me.tableAcStockOpeningD
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcStockOpeningFile As AcStockOpeningFileDataTable
        Get
            Return Me.tableAcStockOpeningFile
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcStockOpeningM As AcStockOpeningMDataTable
        Get
            Return Me.tableAcStockOpeningM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcStockOpeningDSerial As AcStockOpeningDSerialDataTable
        Get
            Return Me.tableAcStockOpeningDSerial
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcPostingStockOpening As AcPostingStockOpeningDataTable
        Get
            Return Me.tableAcPostingStockOpening
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property AcStockOpeningDBatch As AcStockOpeningDBatchDataTable
        Get
            Return Me.tableAcStockOpeningDBatch
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(True), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>
    Public Overrides Property SchemaSerializationMode As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Shadows ReadOnly Property Tables As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Shadows ReadOnly Property Relations As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ims21110AcStockOpeningMDM = CType(MyBase.Clone, ims21110AcStockOpeningMDM)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Sub ReadXmlSerializable(reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AcStockOpeningD")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningDDataTable(ds.Tables("AcStockOpeningD")))
            End If
            If (Not (ds.Tables("AcStockOpeningFile")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningFileDataTable(ds.Tables("AcStockOpeningFile")))
            End If
            If (Not (ds.Tables("AcStockOpeningM")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningMDataTable(ds.Tables("AcStockOpeningM")))
            End If
            If (Not (ds.Tables("AcStockOpeningDSerial")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningDSerialDataTable(ds.Tables("AcStockOpeningDSerial")))
            End If
            If (Not (ds.Tables("AcPostingStockOpening")) Is Nothing) Then
                MyBase.Tables.Add(New AcPostingStockOpeningDataTable(ds.Tables("AcPostingStockOpening")))
            End If
            If (Not (ds.Tables("AcStockOpeningDBatch")) Is Nothing) Then
                MyBase.Tables.Add(New AcStockOpeningDBatchDataTable(ds.Tables("AcStockOpeningDBatch")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Friend Overloads Sub InitVars(initTable As Boolean)
        Me.tableAcStockOpeningD = CType(MyBase.Tables("AcStockOpeningD"), AcStockOpeningDDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcStockOpeningD) Is Nothing) Then
                Me.tableAcStockOpeningD.InitVars()
            End If
        End If
        Me.tableAcStockOpeningFile = CType(MyBase.Tables("AcStockOpeningFile"), AcStockOpeningFileDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcStockOpeningFile) Is Nothing) Then
                Me.tableAcStockOpeningFile.InitVars()
            End If
        End If
        Me.tableAcStockOpeningM = CType(MyBase.Tables("AcStockOpeningM"), AcStockOpeningMDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcStockOpeningM) Is Nothing) Then
                Me.tableAcStockOpeningM.InitVars()
            End If
        End If
        Me.tableAcStockOpeningDSerial = CType(MyBase.Tables("AcStockOpeningDSerial"), AcStockOpeningDSerialDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcStockOpeningDSerial) Is Nothing) Then
                Me.tableAcStockOpeningDSerial.InitVars()
            End If
        End If
        Me.tableAcPostingStockOpening = CType(MyBase.Tables("AcPostingStockOpening"), AcPostingStockOpeningDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcPostingStockOpening) Is Nothing) Then
                Me.tableAcPostingStockOpening.InitVars()
            End If
        End If
        Me.tableAcStockOpeningDBatch = CType(MyBase.Tables("AcStockOpeningDBatch"), AcStockOpeningDBatchDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAcStockOpeningDBatch) Is Nothing) Then
                Me.tableAcStockOpeningDBatch.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Sub InitClass()
        Me.DataSetName = "ims21110AcStockOpeningMDM"
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcStockOpeningD = New AcStockOpeningDDataTable()
        MyBase.Tables.Add(Me.tableAcStockOpeningD)
        Me.tableAcStockOpeningFile = New AcStockOpeningFileDataTable()
        MyBase.Tables.Add(Me.tableAcStockOpeningFile)
        Me.tableAcStockOpeningM = New AcStockOpeningMDataTable()
        MyBase.Tables.Add(Me.tableAcStockOpeningM)
        Me.tableAcStockOpeningDSerial = New AcStockOpeningDSerialDataTable()
        MyBase.Tables.Add(Me.tableAcStockOpeningDSerial)
        Me.tableAcPostingStockOpening = New AcPostingStockOpeningDataTable()
        MyBase.Tables.Add(Me.tableAcPostingStockOpening)
        Me.tableAcStockOpeningDBatch = New AcStockOpeningDBatchDataTable()
        MyBase.Tables.Add(Me.tableAcStockOpeningDBatch)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializeAcStockOpeningD() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializeAcStockOpeningFile() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializeAcStockOpeningM() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializeAcStockOpeningDSerial() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializeAcPostingStockOpening() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializeAcStockOpeningDBatch() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Sub SchemaChanged(sender As Object, e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Shared Function GetTypedDataSetSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims21110AcStockOpeningMDM = New ims21110AcStockOpeningMDM()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class AcStockOpeningDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockOpeningDRow)

        Private columnAcStockOpeningDID As Global.System.Data.DataColumn

        Private columnAcStockOpeningMID As Global.System.Data.DataColumn

        Private columnItemNo As Global.System.Data.DataColumn

        Private columnItemDisplaySeq As Global.System.Data.DataColumn

        Private columnAcCompanyID As Global.System.Data.DataColumn

        Private columnAcStockID As Global.System.Data.DataColumn

        Private columnAcStockUOMID As Global.System.Data.DataColumn

        Private columnItemUnitCost As Global.System.Data.DataColumn

        Private columnItemUnitPrice As Global.System.Data.DataColumn

        Private columnItemQuantity As Global.System.Data.DataColumn

        Private columnItemTotalCost As Global.System.Data.DataColumn

        Private columnItemTotalPrice As Global.System.Data.DataColumn

        Private columnItemRemark1 As Global.System.Data.DataColumn

        Private columnItemRemark2 As Global.System.Data.DataColumn

        Private columnItemRemark3 As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        Private columnStockDescription1 As Global.System.Data.DataColumn

        Private columnStockDescription2 As Global.System.Data.DataColumn

        Private columnStockUOMRate As Global.System.Data.DataColumn

        Private columnStockBarcode As Global.System.Data.DataColumn

        Private columnAcStockBrandID As Global.System.Data.DataColumn

        Private columnAcStockCategoryID As Global.System.Data.DataColumn

        Private columnAcStockGroupID As Global.System.Data.DataColumn

        Private columnAcStockColorID As Global.System.Data.DataColumn

        Private columnAcStockSizeID As Global.System.Data.DataColumn

        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn

        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn

        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn

        Private columnStockArticleNo As Global.System.Data.DataColumn

        Private columnStockISBN As Global.System.Data.DataColumn

        Private columnAcStockUOMIDBaseID As Global.System.Data.DataColumn

        Private columnAcStockUOMDesc As Global.System.Data.DataColumn

        Private columnAcStockUOMDescBase As Global.System.Data.DataColumn

        Private columnAcStockBrandDesc As Global.System.Data.DataColumn

        Private columnAcStockCategoryDesc As Global.System.Data.DataColumn

        Private columnAcStockGroupDesc As Global.System.Data.DataColumn

        Private columnAcStockColorDesc As Global.System.Data.DataColumn

        Private columnAcStockSizeDesc As Global.System.Data.DataColumn

        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn

        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn

        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn

        Private columnStockIsSerialNumber As Global.System.Data.DataColumn

        Private columnStockIsBatchControl As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcStockOpeningD"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcStockOpeningDIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockOpeningDID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcStockOpeningMIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockOpeningMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemNoColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemDisplaySeqColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcCompanyIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcStockIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AcStockUOMIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemUnitCostColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemUnitPriceColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemQuantityColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnItemQuantity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemTotalCostColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTotalCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemTotalPriceColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemRemark1Column As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ItemRemark2Column As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark2
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event AcStockOpeningDRowChanging As AcStockOpeningDRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event AcStockOpeningDRowChanged As AcStockOpeningDRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event AcStockOpeningDRowDeleting As AcStockOpeningDRowChangeEventHandler
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event AcStockOpeningDRowDeleted As AcStockOpeningDRowChangeEventHandler

    End Class

End Class

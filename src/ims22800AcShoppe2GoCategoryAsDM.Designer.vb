Option Strict Off
Option Explicit On

Partial Public Class ims22800AcShoppe2GoCategoryAsDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShoppe2GoCategoryAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShoppe2GoCategoryAsRow)
        
        Private columnAcShoppe2GoCategoryAsID As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoStoreID As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoCategoryID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2ID As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3ID As Global.System.Data.DataColumn
        
        Private columnIsMappingComplete As Global.System.Data.DataColumn
        
        Private columnParentCategoryID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoCategoryName As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup1Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup2Desc As Global.System.Data.DataColumn
        
        Private columnAcStockUDGroup3Desc As Global.System.Data.DataColumn
        
        Private columnParentCategoryName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AcStockUDGroup3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ParentCategoryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentCategoryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcShoppe2GoCategoryAsRow
            Get
                Return CType(Me.Rows(index),AcShoppe2GoCategoryAsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryAsRowChanging As AcShoppe2GoCategoryAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryAsRowChanged As AcShoppe2GoCategoryAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryAsRowDeleting As AcShoppe2GoCategoryAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryAsRowDeleted As AcShoppe2GoCategoryAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAcShoppe2GoCategoryAsRow(ByVal row As AcShoppe2GoCategoryAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAcShoppe2GoCategoryAsRow(ByVal AcShoppe2GoCategoryAsID As String, ByVal AcShoppe2GoStoreID As String, ByVal AcShoppe2GoCategoryID As String, ByVal AcStockUDGroup1ID As String, ByVal AcStockUDGroup2ID As String, ByVal AcStockUDGroup3ID As String, ByVal IsMappingComplete As String, ByVal ParentCategoryID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcShoppe2GoCategoryName As String, ByVal AcStockUDGroup1Desc As String, ByVal AcStockUDGroup2Desc As String, ByVal AcStockUDGroup3Desc As String, ByVal ParentCategoryName As String) As AcShoppe2GoCategoryAsRow
            Dim rowAcShoppe2GoCategoryAsRow As AcShoppe2GoCategoryAsRow = CType(Me.NewRow,AcShoppe2GoCategoryAsRow)
            Dim columnValuesArray() As Object = New Object() {AcShoppe2GoCategoryAsID, AcShoppe2GoStoreID, AcShoppe2GoCategoryID, AcStockUDGroup1ID, AcStockUDGroup2ID, AcStockUDGroup3ID, IsMappingComplete, ParentCategoryID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcShoppe2GoCategoryName, AcStockUDGroup1Desc, AcStockUDGroup2Desc, AcStockUDGroup3Desc, ParentCategoryName}
            rowAcShoppe2GoCategoryAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShoppe2GoCategoryAsRow)
            Return rowAcShoppe2GoCategoryAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAcShoppe2GoCategoryAsID(ByVal AcShoppe2GoCategoryAsID As String) As AcShoppe2GoCategoryAsRow
            Return CType(Me.Rows.Find(New Object() {AcShoppe2GoCategoryAsID}),AcShoppe2GoCategoryAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShoppe2GoCategoryAsDataTable = CType(MyBase.Clone,AcShoppe2GoCategoryAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShoppe2GoCategoryAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcShoppe2GoCategoryAsID = MyBase.Columns("AcShoppe2GoCategoryAsID")
            Me.columnAcShoppe2GoStoreID = MyBase.Columns("AcShoppe2GoStoreID")
            Me.columnAcShoppe2GoCategoryID = MyBase.Columns("AcShoppe2GoCategoryID")
            Me.columnAcStockUDGroup1ID = MyBase.Columns("AcStockUDGroup1ID")
            Me.columnAcStockUDGroup2ID = MyBase.Columns("AcStockUDGroup2ID")
            Me.columnAcStockUDGroup3ID = MyBase.Columns("AcStockUDGroup3ID")
            Me.columnIsMappingComplete = MyBase.Columns("IsMappingComplete")
            Me.columnParentCategoryID = MyBase.Columns("ParentCategoryID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcShoppe2GoCategoryName = MyBase.Columns("AcShoppe2GoCategoryName")
            Me.columnAcStockUDGroup1Desc = MyBase.Columns("AcStockUDGroup1Desc")
            Me.columnAcStockUDGroup2Desc = MyBase.Columns("AcStockUDGroup2Desc")
            Me.columnAcStockUDGroup3Desc = MyBase.Columns("AcStockUDGroup3Desc")
            Me.columnParentCategoryName = MyBase.Columns("ParentCategoryName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShoppe2GoCategoryAsID = New Global.System.Data.DataColumn("AcShoppe2GoCategoryAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoCategoryAsID)
            Me.columnAcShoppe2GoStoreID = New Global.System.Data.DataColumn("AcShoppe2GoStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoStoreID)
            Me.columnAcShoppe2GoCategoryID = New Global.System.Data.DataColumn("AcShoppe2GoCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoCategoryID)
            Me.columnAcStockUDGroup1ID = New Global.System.Data.DataColumn("AcStockUDGroup1ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1ID)
            Me.columnAcStockUDGroup2ID = New Global.System.Data.DataColumn("AcStockUDGroup2ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2ID)
            Me.columnAcStockUDGroup3ID = New Global.System.Data.DataColumn("AcStockUDGroup3ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3ID)
            Me.columnIsMappingComplete = New Global.System.Data.DataColumn("IsMappingComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMappingComplete)
            Me.columnParentCategoryID = New Global.System.Data.DataColumn("ParentCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentCategoryID)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcShoppe2GoCategoryName = New Global.System.Data.DataColumn("AcShoppe2GoCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoCategoryName)
            Me.columnAcStockUDGroup1Desc = New Global.System.Data.DataColumn("AcStockUDGroup1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup1Desc)
            Me.columnAcStockUDGroup2Desc = New Global.System.Data.DataColumn("AcStockUDGroup2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup2Desc)
            Me.columnAcStockUDGroup3Desc = New Global.System.Data.DataColumn("AcStockUDGroup3Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUDGroup3Desc)
            Me.columnParentCategoryName = New Global.System.Data.DataColumn("ParentCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentCategoryName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShoppe2GoCategoryAs", New Global.System.Data.DataColumn() {Me.columnAcShoppe2GoCategoryAsID}, true))
            Me.columnAcShoppe2GoCategoryAsID.AllowDBNull = false
            Me.columnAcShoppe2GoCategoryAsID.Unique = true
            Me.columnAcShoppe2GoCategoryAsID.Caption = "Record ID"
            Me.columnAcShoppe2GoCategoryAsID.MaxLength = 40
            Me.columnAcShoppe2GoStoreID.AllowDBNull = false
            Me.columnAcShoppe2GoStoreID.Caption = "Store ID"
            Me.columnAcShoppe2GoStoreID.MaxLength = 20
            Me.columnAcShoppe2GoCategoryID.AllowDBNull = false
            Me.columnAcShoppe2GoCategoryID.Caption = "Category ID"
            Me.columnAcShoppe2GoCategoryID.MaxLength = 40
            Me.columnAcStockUDGroup1ID.Caption = "Stock UD Group 1 ID"
            Me.columnAcStockUDGroup1ID.MaxLength = 20
            Me.columnAcStockUDGroup2ID.Caption = "Stock UD Group 2 ID"
            Me.columnAcStockUDGroup2ID.MaxLength = 20
            Me.columnAcStockUDGroup3ID.Caption = "Stock UD Group 3 ID"
            Me.columnAcStockUDGroup3ID.MaxLength = 20
            Me.columnIsMappingComplete.AllowDBNull = false
            Me.columnIsMappingComplete.Caption = "Is Mapping Complete"
            Me.columnIsMappingComplete.MaxLength = 1
            Me.columnParentCategoryID.Caption = "Parent Category ID"
            Me.columnParentCategoryID.MaxLength = 40
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcShoppe2GoCategoryName.Caption = "Category Name"
            Me.columnAcShoppe2GoCategoryName.MaxLength = 100
            Me.columnAcStockUDGroup1Desc.Caption = "Stock UD Group 1 Description"
            Me.columnAcStockUDGroup1Desc.MaxLength = 100
            Me.columnAcStockUDGroup2Desc.Caption = "Stock UD Group 2 Desription"
            Me.columnAcStockUDGroup2Desc.MaxLength = 100
            Me.columnAcStockUDGroup3Desc.Caption = "Stock UD Group 3 Description"
            Me.columnAcStockUDGroup3Desc.MaxLength = 100
            Me.columnParentCategoryName.Caption = "Parent Category Name"
            Me.columnParentCategoryName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAcShoppe2GoCategoryAsRow() As AcShoppe2GoCategoryAsRow
            Return CType(Me.NewRow,AcShoppe2GoCategoryAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShoppe2GoCategoryAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShoppe2GoCategoryAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcShoppe2GoCategoryAsRowChanged(Me, New AcShoppe2GoCategoryAsRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcShoppe2GoCategoryAsRowChanging(Me, New AcShoppe2GoCategoryAsRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcShoppe2GoCategoryAsRowDeleted(Me, New AcShoppe2GoCategoryAsRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcShoppe2GoCategoryAsRowDeleting(Me, New AcShoppe2GoCategoryAsRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAcShoppe2GoCategoryAsRow(ByVal row As AcShoppe2GoCategoryAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22800AcShoppe2GoCategoryAsDM = New ims22800AcShoppe2GoCategoryAsDM()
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
            attribute2.FixedValue = "AcShoppe2GoCategoryAsDataTable"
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
    
End Class

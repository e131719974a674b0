Option Strict Off
Option Explicit On

Partial Public Class ims22360Shoppe2GoProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShoppe2GoCategoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShoppe2GoCategoryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ParentCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentCategoryID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcShoppe2GoCategoryRow
            Get
                Return CType(Me.Rows(index),AcShoppe2GoCategoryRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAcShoppe2GoCategoryRow(ByVal row As AcShoppe2GoCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAcShoppe2GoCategoryRow( _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcShoppe2GoCategoryID As String,  _
                    ByVal AcShoppe2GoCategoryName As String,  _
                    ByVal AcShoppe2GoCategoryDesc As String,  _
                    ByVal AcShoppe2GoEnable As Integer,  _
                    ByVal LastDownloadDate As Date,  _
                    ByVal ParentCategoryID As String) As AcShoppe2GoCategoryRow
            Dim rowAcShoppe2GoCategoryRow As AcShoppe2GoCategoryRow = CType(Me.NewRow,AcShoppe2GoCategoryRow)
            Dim columnValuesArray() As Object = New Object() {CreateBy, CreateDate, EditBy, EditDate, Stamp, AcShoppe2GoCategoryID, AcShoppe2GoCategoryName, AcShoppe2GoCategoryDesc, AcShoppe2GoEnable, LastDownloadDate, ParentCategoryID}
            rowAcShoppe2GoCategoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShoppe2GoCategoryRow)
            Return rowAcShoppe2GoCategoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAcShoppe2GoCategoryID(ByVal AcShoppe2GoCategoryID As String) As AcShoppe2GoCategoryRow
            Return CType(Me.Rows.Find(New Object() {AcShoppe2GoCategoryID}),AcShoppe2GoCategoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShoppe2GoCategoryDataTable = CType(MyBase.Clone,AcShoppe2GoCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShoppe2GoCategoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcShoppe2GoCategoryID = MyBase.Columns("AcShoppe2GoCategoryID")
            Me.columnAcShoppe2GoCategoryName = MyBase.Columns("AcShoppe2GoCategoryName")
            Me.columnAcShoppe2GoCategoryDesc = MyBase.Columns("AcShoppe2GoCategoryDesc")
            Me.columnAcShoppe2GoEnable = MyBase.Columns("AcShoppe2GoEnable")
            Me.columnLastDownloadDate = MyBase.Columns("LastDownloadDate")
            Me.columnParentCategoryID = MyBase.Columns("ParentCategoryID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnAcShoppe2GoCategoryID = New Global.System.Data.DataColumn("AcShoppe2GoCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoCategoryID)
            Me.columnAcShoppe2GoCategoryName = New Global.System.Data.DataColumn("AcShoppe2GoCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoCategoryName)
            Me.columnAcShoppe2GoCategoryDesc = New Global.System.Data.DataColumn("AcShoppe2GoCategoryDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoCategoryDesc)
            Me.columnAcShoppe2GoEnable = New Global.System.Data.DataColumn("AcShoppe2GoEnable", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoEnable)
            Me.columnLastDownloadDate = New Global.System.Data.DataColumn("LastDownloadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastDownloadDate)
            Me.columnParentCategoryID = New Global.System.Data.DataColumn("ParentCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentCategoryID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("AcShoppe2GoStore1Key1", New Global.System.Data.DataColumn() {Me.columnAcShoppe2GoCategoryID}, true))
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnAcShoppe2GoCategoryID.AllowDBNull = false
            Me.columnAcShoppe2GoCategoryID.Unique = true
            Me.columnAcShoppe2GoCategoryID.Caption = "Record ID"
            Me.columnAcShoppe2GoCategoryID.MaxLength = 40
            Me.columnAcShoppe2GoCategoryName.Caption = "Category Name"
            Me.columnAcShoppe2GoCategoryName.MaxLength = 60
            Me.columnAcShoppe2GoCategoryDesc.Caption = "Category Description"
            Me.columnAcShoppe2GoCategoryDesc.MaxLength = 200
            Me.columnAcShoppe2GoEnable.Caption = "Enable"
            Me.columnLastDownloadDate.Caption = "Last Download Date"
            Me.columnParentCategoryID.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAcShoppe2GoCategoryRow() As AcShoppe2GoCategoryRow
            Return CType(Me.NewRow,AcShoppe2GoCategoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShoppe2GoCategoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShoppe2GoCategoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcShoppe2GoCategoryRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoCategoryRowChanged(Me, New AcShoppe2GoCategoryRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShoppe2GoCategoryRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoCategoryRowChanging(Me, New AcShoppe2GoCategoryRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShoppe2GoCategoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoCategoryRowDeleted(Me, New AcShoppe2GoCategoryRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShoppe2GoCategoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoCategoryRowDeleting(Me, New AcShoppe2GoCategoryRowChangeEvent(CType(e.Row,AcShoppe2GoCategoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAcShoppe2GoCategoryRow(ByVal row As AcShoppe2GoCategoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22360Shoppe2GoProductMDM = New ims22360Shoppe2GoProductMDM()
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
            attribute2.FixedValue = "AcShoppe2GoCategoryDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcShoppe2GoStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShoppe2GoStoreRow)
        
        Private columnAcShoppe2GoStoreID As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnShoppe2GoLicenseID As Global.System.Data.DataColumn
        
        Private columnShoppe2GoIdentity As Global.System.Data.DataColumn
        
        Private columnShoppe2GoUserID As Global.System.Data.DataColumn
        
        Private columnShoppe2GoPassword As Global.System.Data.DataColumn
        
        Private columnShopName As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyRegNumber As Global.System.Data.DataColumn
        
        Private columnShoppe2GoHostName As Global.System.Data.DataColumn
        
        Private columnShoppe2GoAPIUrl As Global.System.Data.DataColumn
        
        Private columnShopLogo As Global.System.Data.DataColumn
        
        Private columnShopGSTNumber As Global.System.Data.DataColumn
        
        Private columnShopAddress1 As Global.System.Data.DataColumn
        
        Private columnShopAddress2 As Global.System.Data.DataColumn
        
        Private columnShopCity As Global.System.Data.DataColumn
        
        Private columnShopPostCode As Global.System.Data.DataColumn
        
        Private columnShopState As Global.System.Data.DataColumn
        
        Private columnShopCountry As Global.System.Data.DataColumn
        
        Private columnShopPhoneNumber As Global.System.Data.DataColumn
        
        Private columnShopFaxNumber As Global.System.Data.DataColumn
        
        Private columnShopContactName As Global.System.Data.DataColumn
        
        Private columnShopMobileNumber As Global.System.Data.DataColumn
        
        Private columnShopEmail As Global.System.Data.DataColumn
        
        Private columnShopLongitude As Global.System.Data.DataColumn
        
        Private columnShopLatitude As Global.System.Data.DataColumn
        
        Private columnShopPosURL As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnShopBrandType As Global.System.Data.DataColumn
        
        Private columnShopKeyword As Global.System.Data.DataColumn
        
        Private columnShopDealerEmail As Global.System.Data.DataColumn
        
        Private columnShopDealerName As Global.System.Data.DataColumn
        
        Private columnShopDelivery As Global.System.Data.DataColumn
        
        Private columnShopDeliveryArea As Global.System.Data.DataColumn
        
        Private columnShopSector As Global.System.Data.DataColumn
        
        Private columnShopBusinessType As Global.System.Data.DataColumn
        
        Private columnShopIndustry As Global.System.Data.DataColumn
        
        Private columnCompanyIsEnableGst As Global.System.Data.DataColumn
        
        Private columnCompanyGstEffectiveDate As Global.System.Data.DataColumn
        
        Private columnShopStateName As Global.System.Data.DataColumn
        
        Private columnShopArea As Global.System.Data.DataColumn
        
        Private columnIsProcessError As Global.System.Data.DataColumn
        
        Private columnProcessLog As Global.System.Data.DataColumn
        
        Private columnShopOpenTime As Global.System.Data.DataColumn
        
        Private columnShopCloseTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcShoppe2GoStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
    End Class
    
End Class

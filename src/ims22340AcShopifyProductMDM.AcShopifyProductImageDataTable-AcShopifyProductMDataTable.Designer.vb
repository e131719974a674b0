Option Strict Off
Option Explicit On

Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyProductImageDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyProductImageRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShopifyProductImageRowDeleted As AcShopifyProductImageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcShopifyProductImageRow(ByVal row As AcShopifyProductImageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcShopifyProductImageRow(ByVal AcShopifyProductImageID As String, ByVal AcShopifyStoreID As String, ByVal AcCompanyID As String, ByVal AcShopifyProductMID As String, ByVal ShopifyCreatedAt As String, ByVal ShopifyImageID As Long, ByVal ShopifyPosition As Integer, ByVal ShopifyProductID As Long, ByVal ShopifyVariantsIDCount As Integer, ByVal ShopifySrc As String, ByVal ShopifyUpdatedAt As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcShopifyProductImageRow
            Dim rowAcShopifyProductImageRow As AcShopifyProductImageRow = CType(Me.NewRow,AcShopifyProductImageRow)
            Dim columnValuesArray() As Object = New Object() {AcShopifyProductImageID, AcShopifyStoreID, AcCompanyID, AcShopifyProductMID, ShopifyCreatedAt, ShopifyImageID, ShopifyPosition, ShopifyProductID, ShopifyVariantsIDCount, ShopifySrc, ShopifyUpdatedAt, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcShopifyProductImageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShopifyProductImageRow)
            Return rowAcShopifyProductImageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcShopifyProductImageID(ByVal AcShopifyProductImageID As String) As AcShopifyProductImageRow
            Return CType(Me.Rows.Find(New Object() {AcShopifyProductImageID}),AcShopifyProductImageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShopifyProductImageDataTable = CType(MyBase.Clone,AcShopifyProductImageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShopifyProductImageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcShopifyProductImageID = MyBase.Columns("AcShopifyProductImageID")
            Me.columnAcShopifyStoreID = MyBase.Columns("AcShopifyStoreID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcShopifyProductMID = MyBase.Columns("AcShopifyProductMID")
            Me.columnShopifyCreatedAt = MyBase.Columns("ShopifyCreatedAt")
            Me.columnShopifyImageID = MyBase.Columns("ShopifyImageID")
            Me.columnShopifyPosition = MyBase.Columns("ShopifyPosition")
            Me.columnShopifyProductID = MyBase.Columns("ShopifyProductID")
            Me.columnShopifyVariantsIDCount = MyBase.Columns("ShopifyVariantsIDCount")
            Me.columnShopifySrc = MyBase.Columns("ShopifySrc")
            Me.columnShopifyUpdatedAt = MyBase.Columns("ShopifyUpdatedAt")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShopifyProductImageID = New Global.System.Data.DataColumn("AcShopifyProductImageID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyProductImageID)
            Me.columnAcShopifyStoreID = New Global.System.Data.DataColumn("AcShopifyStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyStoreID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcShopifyProductMID = New Global.System.Data.DataColumn("AcShopifyProductMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyProductMID)
            Me.columnShopifyCreatedAt = New Global.System.Data.DataColumn("ShopifyCreatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCreatedAt)
            Me.columnShopifyImageID = New Global.System.Data.DataColumn("ShopifyImageID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyImageID)
            Me.columnShopifyPosition = New Global.System.Data.DataColumn("ShopifyPosition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPosition)
            Me.columnShopifyProductID = New Global.System.Data.DataColumn("ShopifyProductID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyProductID)
            Me.columnShopifyVariantsIDCount = New Global.System.Data.DataColumn("ShopifyVariantsIDCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyVariantsIDCount)
            Me.columnShopifySrc = New Global.System.Data.DataColumn("ShopifySrc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifySrc)
            Me.columnShopifyUpdatedAt = New Global.System.Data.DataColumn("ShopifyUpdatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyUpdatedAt)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShopifyProductImage", New Global.System.Data.DataColumn() {Me.columnAcShopifyProductImageID}, true))
            Me.columnAcShopifyProductImageID.AllowDBNull = false
            Me.columnAcShopifyProductImageID.Unique = true
            Me.columnAcShopifyProductImageID.Caption = "Tran ID"
            Me.columnAcShopifyProductImageID.MaxLength = 40
            Me.columnAcShopifyStoreID.AllowDBNull = false
            Me.columnAcShopifyStoreID.Caption = "Store ID"
            Me.columnAcShopifyStoreID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcShopifyProductMID.AllowDBNull = false
            Me.columnAcShopifyProductMID.Caption = "Product Tran ID"
            Me.columnAcShopifyProductMID.MaxLength = 40
            Me.columnShopifyCreatedAt.MaxLength = 30
            Me.columnShopifyPosition.Caption = "Shopify Position"
            Me.columnShopifyProductID.Caption = "Shopify Product ID"
            Me.columnShopifyVariantsIDCount.AllowDBNull = false
            Me.columnShopifyVariantsIDCount.Caption = "Shopify Variants ID Count"
            Me.columnShopifySrc.Caption = "Shopify Src"
            Me.columnShopifySrc.MaxLength = 300
            Me.columnShopifyUpdatedAt.Caption = "Shopify Updated At"
            Me.columnShopifyUpdatedAt.MaxLength = 30
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcShopifyProductImageRow() As AcShopifyProductImageRow
            Return CType(Me.NewRow,AcShopifyProductImageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShopifyProductImageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShopifyProductImageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcShopifyProductImageRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductImageRowChanged(Me, New AcShopifyProductImageRowChangeEvent(CType(e.Row,AcShopifyProductImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShopifyProductImageRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductImageRowChanging(Me, New AcShopifyProductImageRowChangeEvent(CType(e.Row,AcShopifyProductImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShopifyProductImageRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductImageRowDeleted(Me, New AcShopifyProductImageRowChangeEvent(CType(e.Row,AcShopifyProductImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShopifyProductImageRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductImageRowDeleting(Me, New AcShopifyProductImageRowChangeEvent(CType(e.Row,AcShopifyProductImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcShopifyProductImageRow(ByVal row As AcShopifyProductImageRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22340AcShopifyProductMDM = New ims22340AcShopifyProductMDM()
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
            attribute2.FixedValue = "AcShopifyProductImageDataTable"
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
    Partial Public Class AcShopifyProductMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyProductMRow)
        
        Private columnAcShopifyProductMID As Global.System.Data.DataColumn
        
        Private columnAcShopifyStoreID As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnShopifyBodyHTML As Global.System.Data.DataColumn
        
        Private columnShopifyCreatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyHandle As Global.System.Data.DataColumn
        
        Private columnShopifyProductID As Global.System.Data.DataColumn
        
        Private columnShopifyImageSrc As Global.System.Data.DataColumn
        
        Private columnShopifyImagesCount As Global.System.Data.DataColumn
        
        Private columnShopifyOptionsCount As Global.System.Data.DataColumn
        
        Private columnShopifyProductType As Global.System.Data.DataColumn
        
        Private columnShopifyPublishedAt As Global.System.Data.DataColumn
        
        Private columnShopifyPublishedScope As Global.System.Data.DataColumn
        
        Private columnShopifyPublished As Global.System.Data.DataColumn
        
        Private columnShopifyTags As Global.System.Data.DataColumn
        
        Private columnShopifyTemplateSuffix As Global.System.Data.DataColumn
        
        Private columnShopifyTitle As Global.System.Data.DataColumn
        
        Private columnShopifyMetaFieldsGlobalTitleTag As Global.System.Data.DataColumn
        
        Private columnShopifyMetaFieldsGlobalDescriptionTag As Global.System.Data.DataColumn
        
        Private columnShopifyUpdatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyVariantsCount As Global.System.Data.DataColumn
        
        Private columnShopifyVendor As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnShopifyVariantBarcode As Global.System.Data.DataColumn
        
        Private columnShopifyVariantCompareAtPrice As Global.System.Data.DataColumn
        
        Private columnShopifyVariantCreatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyVariantFulfillmentService As Global.System.Data.DataColumn
        
        Private columnShopifyVariantGrams As Global.System.Data.DataColumn
        
        Private columnShopifyVariantID As Global.System.Data.DataColumn
        
        Private columnShopifyVariantImageID As Global.System.Data.DataColumn
        
        Private columnShopifyVariantInventoryManagement As Global.System.Data.DataColumn
        
        Private columnShopifyVariantInventoryPolicy As Global.System.Data.DataColumn
        
        Private columnShopifyVariantInventoryQuantity As Global.System.Data.DataColumn
        
        Private columnShopifyVariantOldInventoryQuantity As Global.System.Data.DataColumn
        
        Private columnShopifyVariantInventoryQuantityAdjustment As Global.System.Data.DataColumn
        
        Private columnShopifyVariantMetafield As Global.System.Data.DataColumn
        
        Private columnShopifyVariantOption As Global.System.Data.DataColumn
        
        Private columnShopifyVariantPosition As Global.System.Data.DataColumn
        
        Private columnShopifyVariantPrice As Global.System.Data.DataColumn
        
        Private columnShopifyVariantRequiresShipping As Global.System.Data.DataColumn
        
        Private columnShopifyVariantSKU As Global.System.Data.DataColumn
        
        Private columnShopifyVariantTaxable As Global.System.Data.DataColumn
        
        Private columnShopifyVariantTitle As Global.System.Data.DataColumn
        
        Private columnShopifyVariantUpdatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyVariantWeight As Global.System.Data.DataColumn
        
        Private columnShopifyVariantWeightUnit As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnIsNewProductForShopify As Global.System.Data.DataColumn
        
        Private columnIsStockBind As Global.System.Data.DataColumn
        
        Private columnIsPendingDeleteFromShopify As Global.System.Data.DataColumn
        
        Private columnIsProposedNewVariantPrice As Global.System.Data.DataColumn
        
        Private columnIsProposedNewProductType As Global.System.Data.DataColumn
        
        Private columnIsProposedNewVendor As Global.System.Data.DataColumn
        
        Private columnIsProposedNewVariantSKU As Global.System.Data.DataColumn
        
        Private columnIsProposedNewVariantBarcode As Global.System.Data.DataColumn
        
        Private columnIsProposedNewVariantInventoryQuantity As Global.System.Data.DataColumn
        
        Private columnProposedVariantPrice As Global.System.Data.DataColumn
        
        Private columnProposedVariantTaxable As Global.System.Data.DataColumn
        
        Private columnProposedProductType As Global.System.Data.DataColumn
        
        Private columnProposedVendor As Global.System.Data.DataColumn
        
        Private columnProposedVariantSKU As Global.System.Data.DataColumn
        
        Private columnProposedVariantBarcode As Global.System.Data.DataColumn
        
        Private columnProposedVariantInventoryQuantity As Global.System.Data.DataColumn
        
        Private columnProposedBy As Global.System.Data.DataColumn
        
        Private columnProposedDate As Global.System.Data.DataColumn
        
        Private columnIsSyncVariantPrice As Global.System.Data.DataColumn
        
        Private columnIsSyncProductType As Global.System.Data.DataColumn
        
        Private columnIsSyncVendor As Global.System.Data.DataColumn
        
        Private columnIsSyncVariantSKU As Global.System.Data.DataColumn
        
        Private columnIsSyncVariantBarcode As Global.System.Data.DataColumn
        
        Private columnIsSyncVariantInventoryQuantity As Global.System.Data.DataColumn
        
        Private columnIsProcessError As Global.System.Data.DataColumn
        
        Private columnProcessLog As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnStockISBN As Global.System.Data.DataColumn
        
        Private columnStockArticleNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcShopifyProductM"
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
        Public ReadOnly Property AcShopifyProductMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShopifyProductMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcShopifyStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShopifyStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyBodyHTMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyBodyHTML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCreatedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCreatedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyHandleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyHandle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyImageSrcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyImageSrc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyImagesCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyImagesCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyOptionsCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyOptionsCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyPublishedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyPublishedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyPublishedScopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyPublishedScope
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims22360Shoppe2GoProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShoppe2GoProductMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShoppe2GoProductMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShoppe2GoProductMID = New Global.System.Data.DataColumn("AcShoppe2GoProductMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoProductMID)
            Me.columnAcShoppe2GoStoreID = New Global.System.Data.DataColumn("AcShoppe2GoStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoStoreID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnIsNewProductForShoppe2Go = New Global.System.Data.DataColumn("IsNewProductForShoppe2Go", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNewProductForShoppe2Go)
            Me.columnIsStockBind = New Global.System.Data.DataColumn("IsStockBind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsStockBind)
            Me.columnShoppe2GoItemCode = New Global.System.Data.DataColumn("Shoppe2GoItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemCode)
            Me.columnShoppe2GoItemName = New Global.System.Data.DataColumn("Shoppe2GoItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemName)
            Me.columnShoppe2GoItemDescription1 = New Global.System.Data.DataColumn("Shoppe2GoItemDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemDescription1)
            Me.columnShoppe2GoItemPrice1 = New Global.System.Data.DataColumn("Shoppe2GoItemPrice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemPrice1)
            Me.columnShoppe2GoItemPrice2 = New Global.System.Data.DataColumn("Shoppe2GoItemPrice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemPrice2)
            Me.columnShoppe2GoItemPrice3 = New Global.System.Data.DataColumn("Shoppe2GoItemPrice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemPrice3)
            Me.columnShoppe2GoItemDiscountPercent = New Global.System.Data.DataColumn("Shoppe2GoItemDiscountPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemDiscountPercent)
            Me.columnShoppe2GoItemAvailableQuantity = New Global.System.Data.DataColumn("Shoppe2GoItemAvailableQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemAvailableQuantity)
            Me.columnShoppe2GoItemEnableStatus = New Global.System.Data.DataColumn("Shoppe2GoItemEnableStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemEnableStatus)
            Me.columnShoppe2GoItemLogo = New Global.System.Data.DataColumn("Shoppe2GoItemLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemLogo)
            Me.columnIsProcessError = New Global.System.Data.DataColumn("IsProcessError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProcessError)
            Me.columnProcessLog = New Global.System.Data.DataColumn("ProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessLog)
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
            Me.columnShoppe2GoOnlinePrice = New Global.System.Data.DataColumn("Shoppe2GoOnlinePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoOnlinePrice)
            Me.columnShoppe2GoRetailPrice = New Global.System.Data.DataColumn("Shoppe2GoRetailPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoRetailPrice)
            Me.columnShoppe2GoArticle = New Global.System.Data.DataColumn("Shoppe2GoArticle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoArticle)
            Me.columnShoppe2GoColor = New Global.System.Data.DataColumn("Shoppe2GoColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoColor)
            Me.columnShoppe2GoSize = New Global.System.Data.DataColumn("Shoppe2GoSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoSize)
            Me.columnShoppe2GoTemperature = New Global.System.Data.DataColumn("Shoppe2GoTemperature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoTemperature)
            Me.columnShoppe2GoDelivery = New Global.System.Data.DataColumn("Shoppe2GoDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoDelivery)
            Me.columnShoppe2GoCategory = New Global.System.Data.DataColumn("Shoppe2GoCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoCategory)
            Me.columnShoppe2GoKeyword = New Global.System.Data.DataColumn("Shoppe2GoKeyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoKeyword)
            Me.columnShoppe2GoItemVariationBarcode = New Global.System.Data.DataColumn("Shoppe2GoItemVariationBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemVariationBarcode)
            Me.columnShoppe2GoRelatedItemBarcode = New Global.System.Data.DataColumn("Shoppe2GoRelatedItemBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoRelatedItemBarcode)
            Me.columnShoppe2GoItemNote1 = New Global.System.Data.DataColumn("Shoppe2GoItemNote1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemNote1)
            Me.columnShoppe2GoMasterCategory = New Global.System.Data.DataColumn("Shoppe2GoMasterCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoMasterCategory)
            Me.columnShoppe2GoItemTag = New Global.System.Data.DataColumn("Shoppe2GoItemTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoItemTag)
            Me.columnStockIsActive = New Global.System.Data.DataColumn("StockIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockIsActive)
            Me.columnStockDescription1 = New Global.System.Data.DataColumn("StockDescription1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescription1)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnAcStockCategoryID = New Global.System.Data.DataColumn("AcStockCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockCategoryID)
            Me.columnAcStockBrandID = New Global.System.Data.DataColumn("AcStockBrandID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockBrandID)
            Me.columnAcStockGroupID = New Global.System.Data.DataColumn("AcStockGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockGroupID)
            Me.columnAcShoppe2GoCategoryName = New Global.System.Data.DataColumn("AcShoppe2GoCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoCategoryName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShoppe2GoProductM", New Global.System.Data.DataColumn() {Me.columnAcShoppe2GoProductMID}, true))
            Me.columnAcShoppe2GoProductMID.AllowDBNull = false
            Me.columnAcShoppe2GoProductMID.Unique = true
            Me.columnAcShoppe2GoProductMID.Caption = "Record ID"
            Me.columnAcShoppe2GoProductMID.MaxLength = 40
            Me.columnAcShoppe2GoStoreID.AllowDBNull = false
            Me.columnAcShoppe2GoStoreID.Caption = "Store ID"
            Me.columnAcShoppe2GoStoreID.MaxLength = 20
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnIsNewProductForShoppe2Go.AllowDBNull = false
            Me.columnIsNewProductForShoppe2Go.Caption = "Is New Product For Shoppe2Go"
            Me.columnIsNewProductForShoppe2Go.DefaultValue = CType("Y",String)
            Me.columnIsNewProductForShoppe2Go.MaxLength = 1
            Me.columnIsStockBind.AllowDBNull = false
            Me.columnIsStockBind.Caption = "Is Stock Bind"
            Me.columnIsStockBind.DefaultValue = CType("N",String)
            Me.columnIsStockBind.MaxLength = 1
            Me.columnShoppe2GoItemCode.Caption = "Item Code"
            Me.columnShoppe2GoItemCode.MaxLength = 40
            Me.columnShoppe2GoItemName.Caption = "Item Name"
            Me.columnShoppe2GoItemName.MaxLength = 100
            Me.columnShoppe2GoItemDescription1.Caption = "Item Description 1"
            Me.columnShoppe2GoItemDescription1.MaxLength = 100
            Me.columnShoppe2GoItemPrice1.AllowDBNull = false
            Me.columnShoppe2GoItemPrice1.Caption = "Item Price 1"
            Me.columnShoppe2GoItemPrice1.DefaultValue = CType(0,Decimal)
            Me.columnShoppe2GoItemPrice2.AllowDBNull = false
            Me.columnShoppe2GoItemPrice2.Caption = "Item Price 2"
            Me.columnShoppe2GoItemPrice2.DefaultValue = CType(0,Decimal)
            Me.columnShoppe2GoItemPrice3.AllowDBNull = false
            Me.columnShoppe2GoItemPrice3.Caption = "Item Price 3"
            Me.columnShoppe2GoItemPrice3.DefaultValue = CType(0,Decimal)
            Me.columnShoppe2GoItemDiscountPercent.AllowDBNull = false
            Me.columnShoppe2GoItemDiscountPercent.Caption = "Discount (Percent)"
            Me.columnShoppe2GoItemDiscountPercent.DefaultValue = CType(0,Decimal)
            Me.columnShoppe2GoItemAvailableQuantity.AllowDBNull = false
            Me.columnShoppe2GoItemAvailableQuantity.Caption = "Available Quantity"
            Me.columnShoppe2GoItemAvailableQuantity.DefaultValue = CType(0,Integer)
            Me.columnShoppe2GoItemEnableStatus.AllowDBNull = false
            Me.columnShoppe2GoItemEnableStatus.Caption = "Enable Status"
            Me.columnShoppe2GoItemEnableStatus.DefaultValue = CType("Y",String)
            Me.columnShoppe2GoItemEnableStatus.MaxLength = 1
            Me.columnShoppe2GoItemLogo.Caption = "Item Logo"
            Me.columnIsProcessError.AllowDBNull = false
            Me.columnIsProcessError.Caption = "Is Process Error"
            Me.columnIsProcessError.DefaultValue = CType("N",String)
            Me.columnIsProcessError.MaxLength = 1
            Me.columnProcessLog.Caption = "Process Log"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnShoppe2GoOnlinePrice.Caption = "Online Price"
            Me.columnShoppe2GoOnlinePrice.DefaultValue = CType(0,Decimal)
            Me.columnShoppe2GoRetailPrice.Caption = "Retail Price"
            Me.columnShoppe2GoRetailPrice.DefaultValue = CType(0,Decimal)
            Me.columnShoppe2GoArticle.Caption = "Article"
            Me.columnShoppe2GoArticle.MaxLength = 100
            Me.columnShoppe2GoColor.Caption = "Color"
            Me.columnShoppe2GoColor.MaxLength = 100
            Me.columnShoppe2GoSize.Caption = "Size"
            Me.columnShoppe2GoSize.MaxLength = 100
            Me.columnShoppe2GoTemperature.Caption = "Temperature"
            Me.columnShoppe2GoTemperature.MaxLength = 100
            Me.columnShoppe2GoDelivery.Caption = "Provide Delivery Service?"
            Me.columnShoppe2GoDelivery.DefaultValue = CType("N",String)
            Me.columnShoppe2GoDelivery.MaxLength = 1
            Me.columnShoppe2GoCategory.Caption = "Category"
            Me.columnShoppe2GoCategory.MaxLength = 100
            Me.columnShoppe2GoKeyword.Caption = "Keyword"
            Me.columnShoppe2GoKeyword.MaxLength = 100
            Me.columnShoppe2GoItemVariationBarcode.Caption = "Item Variation Barcodes"
            Me.columnShoppe2GoItemVariationBarcode.MaxLength = 512
            Me.columnShoppe2GoRelatedItemBarcode.Caption = "Related Item Barcodes"
            Me.columnShoppe2GoRelatedItemBarcode.MaxLength = 512
            Me.columnShoppe2GoItemNote1.Caption = "Item Notes"
            Me.columnShoppe2GoMasterCategory.Caption = "Master Category"
            Me.columnShoppe2GoMasterCategory.MaxLength = 100
            Me.columnShoppe2GoItemTag.Caption = "Item Tag"
            Me.columnShoppe2GoItemTag.MaxLength = 100
            Me.columnStockIsActive.Caption = "Stock Is Active"
            Me.columnAcShoppe2GoCategoryName.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAcShoppe2GoProductMRow() As AcShoppe2GoProductMRow
            Return CType(Me.NewRow,AcShoppe2GoProductMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShoppe2GoProductMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShoppe2GoProductMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcShoppe2GoProductMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoProductMRowChanged(Me, New AcShoppe2GoProductMRowChangeEvent(CType(e.Row,AcShoppe2GoProductMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShoppe2GoProductMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoProductMRowChanging(Me, New AcShoppe2GoProductMRowChangeEvent(CType(e.Row,AcShoppe2GoProductMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShoppe2GoProductMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoProductMRowDeleted(Me, New AcShoppe2GoProductMRowChangeEvent(CType(e.Row,AcShoppe2GoProductMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShoppe2GoProductMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoProductMRowDeleting(Me, New AcShoppe2GoProductMRowChangeEvent(CType(e.Row,AcShoppe2GoProductMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAcShoppe2GoProductMRow(ByVal row As AcShoppe2GoProductMRow)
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
            attribute2.FixedValue = "AcShoppe2GoProductMDataTable"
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
        
        Private Sub AcShoppe2GoProductMDataTable_AcShoppe2GoProductMRowChanging(ByVal sender As Object, ByVal e As AcShoppe2GoProductMRowChangeEvent)
            
        End Sub
        
        Private Sub AcShoppe2GoProductMDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs)
            If (e.Column.ColumnName = Me.AcShoppe2GoCategoryNameColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcShoppe2GoCategoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShoppe2GoCategoryRow)
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoCategoryID As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoCategoryName As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoCategoryDesc As Global.System.Data.DataColumn
        
        Private columnAcShoppe2GoEnable As Global.System.Data.DataColumn
        
        Private columnLastDownloadDate As Global.System.Data.DataColumn
        
        Private columnParentCategoryID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcShoppe2GoCategory"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AcShoppe2GoCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShoppe2GoCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AcShoppe2GoCategoryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShoppe2GoCategoryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AcShoppe2GoCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShoppe2GoCategoryDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AcShoppe2GoEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShoppe2GoEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LastDownloadDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastDownloadDate
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryRowChanging As AcShoppe2GoCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryRowChanged As AcShoppe2GoCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryRowDeleting As AcShoppe2GoCategoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcShoppe2GoCategoryRowDeleted As AcShoppe2GoCategoryRowChangeEventHandler
        
    End Class
    
End Class

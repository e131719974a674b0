Partial Public Class ims24190AcStockLocationAlertMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockLocationAlertMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockLocationAlertMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockLocationAlertMID = New Global.System.Data.DataColumn("AcStockLocationAlertMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockLocationAlertMID)
            Me.columnDefaultAcCompanyID = New Global.System.Data.DataColumn("DefaultAcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultAcCompanyID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnAlertUpdateFilterSQL = New Global.System.Data.DataColumn("AlertUpdateFilterSQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertUpdateFilterSQL)
            Me.columnDefaultPriceSellAlertLevelMinValue = New Global.System.Data.DataColumn("DefaultPriceSellAlertLevelMinValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPriceSellAlertLevelMinValue)
            Me.columnDefaultPriceSellAlertLevelMaxValue = New Global.System.Data.DataColumn("DefaultPriceSellAlertLevelMaxValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPriceSellAlertLevelMaxValue)
            Me.columnDefaultPricePurchaseAlertLevelMinValue = New Global.System.Data.DataColumn("DefaultPricePurchaseAlertLevelMinValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPricePurchaseAlertLevelMinValue)
            Me.columnDefaultPricePurchaseAlertLevelMaxValue = New Global.System.Data.DataColumn("DefaultPricePurchaseAlertLevelMaxValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPricePurchaseAlertLevelMaxValue)
            Me.columnDefaultQuantityAlertLevelOnSell = New Global.System.Data.DataColumn("DefaultQuantityAlertLevelOnSell", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultQuantityAlertLevelOnSell)
            Me.columnDefaultQuantityAlertLevelOnPurchase = New Global.System.Data.DataColumn("DefaultQuantityAlertLevelOnPurchase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultQuantityAlertLevelOnPurchase)
            Me.columnDefaultQuantityMinimumLevel = New Global.System.Data.DataColumn("DefaultQuantityMinimumLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultQuantityMinimumLevel)
            Me.columnDefaultQuantityMaximumLevel = New Global.System.Data.DataColumn("DefaultQuantityMaximumLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultQuantityMaximumLevel)
            Me.columnDefaultQuantityReorderLevel = New Global.System.Data.DataColumn("DefaultQuantityReorderLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultQuantityReorderLevel)
            Me.columnDefaultQuantityReoderDefaultValue = New Global.System.Data.DataColumn("DefaultQuantityReoderDefaultValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultQuantityReoderDefaultValue)
            Me.columnDefaultQuantityNormalLevel = New Global.System.Data.DataColumn("DefaultQuantityNormalLevel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultQuantityNormalLevel)
            Me.columnDefaultIsEnablePriceSellAlertLevelMin = New Global.System.Data.DataColumn("DefaultIsEnablePriceSellAlertLevelMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIsEnablePriceSellAlertLevelMin)
            Me.columnDefaultIsEnablePriceSellAlertLevelMax = New Global.System.Data.DataColumn("DefaultIsEnablePriceSellAlertLevelMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIsEnablePriceSellAlertLevelMax)
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMin = New Global.System.Data.DataColumn("DefaultIsEnablePricePurchaseAlertLevelMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIsEnablePricePurchaseAlertLevelMin)
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMax = New Global.System.Data.DataColumn("DefaultIsEnablePricePurchaseAlertLevelMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIsEnablePricePurchaseAlertLevelMax)
            Me.columnDefaultIsEnableQuantityAlertLevelOnSell = New Global.System.Data.DataColumn("DefaultIsEnableQuantityAlertLevelOnSell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIsEnableQuantityAlertLevelOnSell)
            Me.columnDefaultIsEnableQuantityAlertLevelOnPurchase = New Global.System.Data.DataColumn("DefaultIsEnableQuantityAlertLevelOnPurchase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIsEnableQuantityAlertLevelOnPurchase)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            Me.columnIsCancel = New Global.System.Data.DataColumn("IsCancel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCancel)
            Me.columnStockListLastGenerateBy = New Global.System.Data.DataColumn("StockListLastGenerateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockListLastGenerateBy)
            Me.columnStockListLastGenerateDate = New Global.System.Data.DataColumn("StockListLastGenerateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockListLastGenerateDate)
            Me.columnStockAlertLastProcessBy = New Global.System.Data.DataColumn("StockAlertLastProcessBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockAlertLastProcessBy)
            Me.columnStockAlertLastProcessDate = New Global.System.Data.DataColumn("StockAlertLastProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockAlertLastProcessDate)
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
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnDocType = New Global.System.Data.DataColumn("DocType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockAlertM", New Global.System.Data.DataColumn() {Me.columnAcStockLocationAlertMID}, true))
            Me.columnAcStockLocationAlertMID.AllowDBNull = false
            Me.columnAcStockLocationAlertMID.Unique = true
            Me.columnAcStockLocationAlertMID.Caption = "Document Number"
            Me.columnAcStockLocationAlertMID.MaxLength = 20
            Me.columnDefaultAcCompanyID.AllowDBNull = false
            Me.columnDefaultAcCompanyID.Caption = "Company ID"
            Me.columnDefaultAcCompanyID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnAlertUpdateFilterSQL.AllowDBNull = false
            Me.columnAlertUpdateFilterSQL.Caption = "Filter Criteria"
            Me.columnDefaultPriceSellAlertLevelMinValue.AllowDBNull = false
            Me.columnDefaultPriceSellAlertLevelMinValue.Caption = "Price Sell Alert Level Min Value"
            Me.columnDefaultPriceSellAlertLevelMaxValue.AllowDBNull = false
            Me.columnDefaultPriceSellAlertLevelMaxValue.Caption = "Price Sell Alert Level Max Value"
            Me.columnDefaultPricePurchaseAlertLevelMinValue.AllowDBNull = false
            Me.columnDefaultPricePurchaseAlertLevelMinValue.Caption = "Price Purchase Alert Level Min Value"
            Me.columnDefaultPricePurchaseAlertLevelMaxValue.AllowDBNull = false
            Me.columnDefaultPricePurchaseAlertLevelMaxValue.Caption = "Price PurchaseAlert Level Max Value"
            Me.columnDefaultQuantityAlertLevelOnSell.AllowDBNull = false
            Me.columnDefaultQuantityAlertLevelOnSell.Caption = "Quantity Alert Level On Sell"
            Me.columnDefaultQuantityAlertLevelOnPurchase.AllowDBNull = false
            Me.columnDefaultQuantityAlertLevelOnPurchase.Caption = "Quantity Alert Level On Purchase"
            Me.columnDefaultQuantityMinimumLevel.AllowDBNull = false
            Me.columnDefaultQuantityMinimumLevel.Caption = "Quantity Minimum Level"
            Me.columnDefaultQuantityMaximumLevel.AllowDBNull = false
            Me.columnDefaultQuantityMaximumLevel.Caption = "Quantity Maximum Level"
            Me.columnDefaultQuantityReorderLevel.AllowDBNull = false
            Me.columnDefaultQuantityReorderLevel.Caption = "Quantity Reorder Level"
            Me.columnDefaultQuantityReoderDefaultValue.AllowDBNull = false
            Me.columnDefaultQuantityReoderDefaultValue.Caption = "Quantity Reoder Default Value"
            Me.columnDefaultQuantityNormalLevel.AllowDBNull = false
            Me.columnDefaultQuantityNormalLevel.Caption = "Quantity Normal Level"
            Me.columnDefaultIsEnablePriceSellAlertLevelMin.AllowDBNull = false
            Me.columnDefaultIsEnablePriceSellAlertLevelMin.Caption = "Is Enable Price Sell Alert Level Min"
            Me.columnDefaultIsEnablePriceSellAlertLevelMin.MaxLength = 1
            Me.columnDefaultIsEnablePriceSellAlertLevelMax.AllowDBNull = false
            Me.columnDefaultIsEnablePriceSellAlertLevelMax.Caption = "Is Enable Price Sell Alert Level Max"
            Me.columnDefaultIsEnablePriceSellAlertLevelMax.MaxLength = 1
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMin.AllowDBNull = false
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMin.Caption = "Is Enable Price Purchase Alert Level Min"
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMin.MaxLength = 1
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMax.AllowDBNull = false
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMax.Caption = "Is Enable Price Purchase Alert Level Max"
            Me.columnDefaultIsEnablePricePurchaseAlertLevelMax.MaxLength = 1
            Me.columnDefaultIsEnableQuantityAlertLevelOnSell.AllowDBNull = false
            Me.columnDefaultIsEnableQuantityAlertLevelOnSell.Caption = "Is Enable Quantity Alert Level On Sell"
            Me.columnDefaultIsEnableQuantityAlertLevelOnSell.MaxLength = 1
            Me.columnDefaultIsEnableQuantityAlertLevelOnPurchase.AllowDBNull = false
            Me.columnDefaultIsEnableQuantityAlertLevelOnPurchase.Caption = "Is Enable Quantity Alert Level On Purchase"
            Me.columnDefaultIsEnableQuantityAlertLevelOnPurchase.MaxLength = 1
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 20
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Note"
            Me.columnIsCancel.AllowDBNull = false
            Me.columnIsCancel.Caption = "Is Cancelled"
            Me.columnIsCancel.MaxLength = 1
            Me.columnStockListLastGenerateBy.AllowDBNull = false
            Me.columnStockListLastGenerateBy.Caption = "Stock List Last Generate By"
            Me.columnStockListLastGenerateBy.MaxLength = 20
            Me.columnStockListLastGenerateDate.AllowDBNull = false
            Me.columnStockListLastGenerateDate.Caption = "Stock List Last Generate Date"
            Me.columnStockAlertLastProcessBy.AllowDBNull = false
            Me.columnStockAlertLastProcessBy.Caption = "Stock Alert Last Process By"
            Me.columnStockAlertLastProcessBy.MaxLength = 20
            Me.columnStockAlertLastProcessDate.AllowDBNull = false
            Me.columnStockAlertLastProcessDate.Caption = "Stock Alert Last Process Date"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnDocType.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockLocationAlertMRow() As AcStockLocationAlertMRow
            Return CType(Me.NewRow,AcStockLocationAlertMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockLocationAlertMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockLocationAlertMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcStockLocationAlertMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcStockLocationAlertMRowChanged(Me, New AcStockLocationAlertMRowChangeEvent(CType(e.Row,AcStockLocationAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockLocationAlertMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockLocationAlertMRowChanging(Me, New AcStockLocationAlertMRowChangeEvent(CType(e.Row,AcStockLocationAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockLocationAlertMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockLocationAlertMRowDeleted(Me, New AcStockLocationAlertMRowChangeEvent(CType(e.Row,AcStockLocationAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockLocationAlertMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockLocationAlertMRowDeleting(Me, New AcStockLocationAlertMRowChangeEvent(CType(e.Row,AcStockLocationAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockLocationAlertMRow(ByVal row As AcStockLocationAlertMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims24190AcStockLocationAlertMDM = New ims24190AcStockLocationAlertMDM()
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
            attribute2.FixedValue = "AcStockLocationAlertMDataTable"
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
    Partial Public Class AcStockLocationAlertDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockLocationAlertDRow)
        
        Private columnAcStockLocationAlertDID As Global.System.Data.DataColumn
        
        Private columnAcStockLocationAlertMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnPriceSellAlertLevelMinValue As Global.System.Data.DataColumn
        
        Private columnPriceSellAlertLevelMaxValue As Global.System.Data.DataColumn
        
        Private columnPricePurchaseAlertLevelMinValue As Global.System.Data.DataColumn
        
        Private columnPricePurchaseAlertLevelMaxValue As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnSell As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnPurchase As Global.System.Data.DataColumn
        
        Private columnQuantityMinimumLevel As Global.System.Data.DataColumn
        
        Private columnQuantityMaximumLevel As Global.System.Data.DataColumn
        
        Private columnQuantityReorderLevel As Global.System.Data.DataColumn
        
        Private columnQuantityReoderDefaultValue As Global.System.Data.DataColumn
        
        Private columnQuantityNormalLevel As Global.System.Data.DataColumn
        
        Private columnIsEnablePriceSellAlertLevelMin As Global.System.Data.DataColumn
        
        Private columnIsEnablePriceSellAlertLevelMax As Global.System.Data.DataColumn
        
        Private columnIsEnablePricePurchaseAlertLevelMin As Global.System.Data.DataColumn
        
        Private columnIsEnablePricePurchaseAlertLevelMax As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSell As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnPurchase As Global.System.Data.DataColumn
        
        Private columnItemRemark1 As Global.System.Data.DataColumn
        
        Private columnItemRemark2 As Global.System.Data.DataColumn
        
        Private columnItemRemark3 As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnStockBarcode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcStockLocationAlertD"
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
        Public ReadOnly Property AcStockLocationAlertDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockLocationAlertDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockLocationAlertMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockLocationAlertMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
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
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockLocationAlertDRowChanging As AcStockLocationAlertDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockLocationAlertDRowChanged As AcStockLocationAlertDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockLocationAlertDRowDeleting As AcStockLocationAlertDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockLocationAlertDRowDeleted As AcStockLocationAlertDRowChangeEventHandler
        
    End Class
    
End Class

Partial Public Class ims21580AcStockAlertMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockAlertMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockAlertMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockAlertMID = New Global.System.Data.DataColumn("AcStockAlertMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockAlertMID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockAlertM", New Global.System.Data.DataColumn() {Me.columnAcStockAlertMID}, true))
            Me.columnAcStockAlertMID.AllowDBNull = false
            Me.columnAcStockAlertMID.Unique = true
            Me.columnAcStockAlertMID.Caption = "Document Number"
            Me.columnAcStockAlertMID.MaxLength = 20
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockAlertMRow() As AcStockAlertMRow
            Return CType(Me.NewRow,AcStockAlertMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockAlertMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockAlertMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcStockAlertMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcStockAlertMRowChanged(Me, New AcStockAlertMRowChangeEvent(CType(e.Row,AcStockAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockAlertMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockAlertMRowChanging(Me, New AcStockAlertMRowChangeEvent(CType(e.Row,AcStockAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockAlertMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockAlertMRowDeleted(Me, New AcStockAlertMRowChangeEvent(CType(e.Row,AcStockAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockAlertMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockAlertMRowDeleting(Me, New AcStockAlertMRowChangeEvent(CType(e.Row,AcStockAlertMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockAlertMRow(ByVal row As AcStockAlertMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21580AcStockAlertMDM = New ims21580AcStockAlertMDM()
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
            attribute2.FixedValue = "AcStockAlertMDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcStockAlertDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcStockAlertD As AcStockAlertDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcStockAlertD = CType(Me.Table,AcStockAlertDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockAlertDID() As String
            Get
                Return CType(Me(Me.tableAcStockAlertD.AcStockAlertDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockAlertD.AcStockAlertDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockAlertMID() As String
            Get
                Return CType(Me(Me.tableAcStockAlertD.AcStockAlertMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockAlertD.AcStockAlertMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcStockAlertD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockAlertD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcStockAlertD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockAlertD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcStockAlertD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockAlertD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcStockAlertD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockAlertD.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcStockAlertD.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockAlertD.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceSellAlertLevelMinValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockAlertD.PriceSellAlertLevelMinValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockAlertD.PriceSellAlertLevelMinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceSellAlertLevelMaxValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockAlertD.PriceSellAlertLevelMaxValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockAlertD.PriceSellAlertLevelMaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricePurchaseAlertLevelMinValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockAlertD.PricePurchaseAlertLevelMinValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockAlertD.PricePurchaseAlertLevelMinValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricePurchaseAlertLevelMaxValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockAlertD.PricePurchaseAlertLevelMaxValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockAlertD.PricePurchaseAlertLevelMaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAlertLevelOnSell() As Decimal
            Get
                Return CType(Me(Me.tableAcStockAlertD.QuantityAlertLevelOnSellColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockAlertD.QuantityAlertLevelOnSellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAlertLevelOnPurchase() As Decimal
            Get
                Return CType(Me(Me.tableAcStockAlertD.QuantityAlertLevelOnPurchaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockAlertD.QuantityAlertLevelOnPurchaseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims21220AcSupCreditNoteMDM = New ims21220AcSupCreditNoteMDM()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class AcSupCreditNoteDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteDRow)

        Private columnAcSupCreditNoteDID As Global.System.Data.DataColumn

        Private columnAcSupCreditNoteMID As Global.System.Data.DataColumn

        Private columnItemNo As Global.System.Data.DataColumn

        Private columnItemDisplaySeq As Global.System.Data.DataColumn

        Private columnAcCompanyID As Global.System.Data.DataColumn

        Private columnAcStockID As Global.System.Data.DataColumn

        Private columnAcStockUOMID As Global.System.Data.DataColumn

        Private columnItemUnitPrice As Global.System.Data.DataColumn

        Private columnItemQuantity As Global.System.Data.DataColumn

        Private columnItemGrossTotal As Global.System.Data.DataColumn

        Private columnItemDiscountType As Global.System.Data.DataColumn

        Private columnItemDiscountAmount As Global.System.Data.DataColumn

        Private columnItemTaxInput As Global.System.Data.DataColumn

        Private columnItemTaxAmount As Global.System.Data.DataColumn

        Private columnItemTotalPrice As Global.System.Data.DataColumn

        Private columnItemCurrencyRate As Global.System.Data.DataColumn

        Private columnItemLocalGrossTotal As Global.System.Data.DataColumn

        Private columnItemLocalDiscountAmount As Global.System.Data.DataColumn

        Private columnItemLocalTaxAmount As Global.System.Data.DataColumn

        Private columnItemLocalTotalPrice As Global.System.Data.DataColumn

        Private columnItemRemark1 As Global.System.Data.DataColumn

        Private columnItemRemark2 As Global.System.Data.DataColumn

        Private columnItemRemark3 As Global.System.Data.DataColumn

        Private columnMatchIsActive As Global.System.Data.DataColumn

        Private columnMatchType As Global.System.Data.DataColumn

        Private columnMatchDocumentNo As Global.System.Data.DataColumn

        Private columnMatchItemNo As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        Private columnAcTaxID As Global.System.Data.DataColumn

        Private columnItemIsGSTInclusive As Global.System.Data.DataColumn

        Private columnItemIsCapitalGoods As Global.System.Data.DataColumn

        Private columnItemGSTPercent As Global.System.Data.DataColumn

        Private columnItemUnitPriceInput As Global.System.Data.DataColumn

        Private columnItemUnitPriceWithGST As Global.System.Data.DataColumn

        Private columnItemUnitPriceWithoutGST As Global.System.Data.DataColumn

        Private columnItemGrossTotalWithGST As Global.System.Data.DataColumn

        Private columnItemGrossTotalWithoutGST As Global.System.Data.DataColumn

        Private columnItemDiscountAmountWithGST As Global.System.Data.DataColumn

        Private columnItemDiscountAmountWithoutGST As Global.System.Data.DataColumn

        Private columnItemTotalPriceWithGST As Global.System.Data.DataColumn

        Private columnItemTotalPriceWithoutGST As Global.System.Data.DataColumn

        Private columnItemGSTAmount As Global.System.Data.DataColumn

        Private columnItemLocalGSTAmount As Global.System.Data.DataColumn

        Private columnItemLocalGrossTotalWithGST As Global.System.Data.DataColumn

        Private columnItemLocalGrossTotalWithoutGST As Global.System.Data.DataColumn

        Private columnItemLocalDiscountAmountWithGST As Global.System.Data.DataColumn

        Private columnItemLocalDiscountAmountWithoutGST As Global.System.Data.DataColumn

        Private columnItemLocalTotalPriceWithGST As Global.System.Data.DataColumn

        Private columnItemLocalTotalPriceWithoutGST As Global.System.Data.DataColumn

        Private columnAccountNoItem As Global.System.Data.DataColumn

        Private columnAccountNoGST As Global.System.Data.DataColumn

        Private columnAccountDescItem As Global.System.Data.DataColumn

        Private columnAccountDescGST As Global.System.Data.DataColumn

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

        Private columnSupplierSKU As Global.System.Data.DataColumn

        Private columnAcLocationID As Global.System.Data.DataColumn

        Private columnAcLocationDesc As Global.System.Data.DataColumn

        Private columnAcAccountJobID As Global.System.Data.DataColumn

        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn

        Private columnAcAccountJobDesc As Global.System.Data.DataColumn

        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn

        Private columnItemGSTAdjustmentAmount As Global.System.Data.DataColumn

        Private columnItemGSTSystemAmount As Global.System.Data.DataColumn

        Private columnItemLocalGSTAdjustmentAmount As Global.System.Data.DataColumn

        Private columnItemLocalGSTSystemAmount As Global.System.Data.DataColumn

        Private columnAccountNoDeferredGST As Global.System.Data.DataColumn

        Private columnAccountDescDeferredGST As Global.System.Data.DataColumn

        Private columnStockIsSerialNumber As Global.System.Data.DataColumn

        Private columnAcTariffID As Global.System.Data.DataColumn

        Private columnTaxType As Global.System.Data.DataColumn

        Private columnAcEInvoiceItemClassificationID As Global.System.Data.DataColumn

        Private columnEInvoiceItemDescription As Global.System.Data.DataColumn

        Private columnEInvoiceItemUnitPrice As Global.System.Data.DataColumn

        Private columnAcEInvoiceItemTaxTypeID As Global.System.Data.DataColumn

        Private columnEInvoiceItemTaxRate As Global.System.Data.DataColumn

        Private columnEInvoiceItemTaxAmount As Global.System.Data.DataColumn

        Private columnEInvoiceItemTaxExemptionDetails As Global.System.Data.DataColumn

        Private columnEInvoiceItemAmountExemptedFromTax As Global.System.Data.DataColumn

        Private columnEInvoiceItemSubTotal As Global.System.Data.DataColumn

        Private columnEInvoiceItemTotalExcludingTax As Global.System.Data.DataColumn

        Private columnEInvoiceItemQuantity As Global.System.Data.DataColumn

        Private columnEInvoiceItemMeasurement As Global.System.Data.DataColumn

        Private columnEInvoiceItemDiscountRate As Global.System.Data.DataColumn

        Private columnEInvoiceItemDiscountAmount As Global.System.Data.DataColumn

        Private columnEInvoiceItemFeeChargeRate As Global.System.Data.DataColumn

        Private columnEInvoiceItemFeeChargeAmount As Global.System.Data.DataColumn

        Private columnEInvoiceItemProductTariffCode As Global.System.Data.DataColumn

        Private columnAcEInvoiceItemOriginCountryID As Global.System.Data.DataColumn

        Private columnAcEInvoiceItemClassificationDesc As Global.System.Data.DataColumn

        Private columnAcEInvoiceItemTaxTypeDesc As Global.System.Data.DataColumn

        Private columnAcStockTypeID As Global.System.Data.DataColumn

        Private columnStockWeight As Global.System.Data.DataColumn

        Private columnStockVolume As Global.System.Data.DataColumn

        Private columnItemAdvanceCostAmount As Global.System.Data.DataColumn

        Private columnItemLocalAdvanceCostAmount As Global.System.Data.DataColumn

        Private columnStockIsBatchControl As Global.System.Data.DataColumn

        Private columnOpticalLensType As Global.System.Data.DataColumn

        Private columnAcEInvoiceItemUnitTypeDesc As Global.System.Data.DataColumn

        Private columnAcPeppolTransactionDID As Global.System.Data.DataColumn

        Private columnAcPeppolTransactionMID As Global.System.Data.DataColumn

        Private columnPeppolOriginalInvoiceNo As Global.System.Data.DataColumn

        Private columnPeppolSellerItemName As Global.System.Data.DataColumn

        Private columnPeppolSellerItemID As Global.System.Data.DataColumn

        Private columnPeppolPurchaseOrderLineReference As Global.System.Data.DataColumn

        Private columnEInvoiceItemTotalIncludingTax As Global.System.Data.DataColumn

        Private columnPeppolInvoiceID As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcSupCreditNoteD"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcSupCreditNoteDIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteDID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcSupCreditNoteMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDisplaySeq
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemUnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemQuantity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemGrossTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemTaxInputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTaxInput
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemTaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTaxAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemTotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemCurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCurrencyRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalGrossTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalDiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalDiscountAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalTaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalTaxAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalTotalPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalTotalPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property MatchIsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchIsActive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property MatchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property MatchDocumentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchDocumentNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property MatchItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchItemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcTaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcTaxID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemIsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemIsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemIsCapitalGoodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemIsCapitalGoods
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemGSTPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemGSTPercent
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemUnitPriceInputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitPriceInput
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemUnitPriceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitPriceWithGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemUnitPriceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitPriceWithoutGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemGrossTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemGrossTotalWithGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemGrossTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemGrossTotalWithoutGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDiscountAmountWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountAmountWithGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemDiscountAmountWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDiscountAmountWithoutGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemTotalPriceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTotalPriceWithGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemTotalPriceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemTotalPriceWithoutGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemGSTAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalGSTAmount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalGrossTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalGrossTotalWithGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalGrossTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalGrossTotalWithoutGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalDiscountAmountWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalDiscountAmountWithGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalDiscountAmountWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalDiscountAmountWithoutGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalTotalPriceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalTotalPriceWithGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemLocalTotalPriceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemLocalTotalPriceWithoutGST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AccountNoItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoItem
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AccountNoGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGST
            End Get
        End Property

    End Class

End Class

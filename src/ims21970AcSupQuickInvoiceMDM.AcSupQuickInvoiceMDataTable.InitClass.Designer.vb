Option Strict Off
Option Explicit On

Partial Public Class ims21970AcSupQuickInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupQuickInvoiceMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupQuickInvoiceMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupQuickInvoiceMID = New Global.System.Data.DataColumn("AcSupQuickInvoiceMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupQuickInvoiceMID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentItemGrossTotal = New Global.System.Data.DataColumn("DocumentItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotal)
            Me.columnDocumentItemDiscountTotal = New Global.System.Data.DataColumn("DocumentItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountTotal)
            Me.columnDocumentItemTotalPrice = New Global.System.Data.DataColumn("DocumentItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPrice)
            Me.columnDocumentLocalItemTotalPrice = New Global.System.Data.DataColumn("DocumentLocalItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTotalPrice)
            Me.columnDocumentLocalItemDiscountTotal = New Global.System.Data.DataColumn("DocumentLocalItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemDiscountTotal)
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
            Me.columnDocumentItemTaxTotal = New Global.System.Data.DataColumn("DocumentItemTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTaxTotal)
            Me.columnDocumentLocalItemTaxTotal = New Global.System.Data.DataColumn("DocumentLocalItemTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTaxTotal)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnIsEnableGST = New Global.System.Data.DataColumn("IsEnableGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGST)
            Me.columnDocumentItemGrossTotalWithGST = New Global.System.Data.DataColumn("DocumentItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotalWithGST)
            Me.columnDocumentItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("DocumentItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotalWithoutGST)
            Me.columnDocumentItemDiscountAmountWithGST = New Global.System.Data.DataColumn("DocumentItemDiscountAmountWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountAmountWithGST)
            Me.columnDocumentItemDiscountAmountWithoutGST = New Global.System.Data.DataColumn("DocumentItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountAmountWithoutGST)
            Me.columnDocumentItemTotalPriceWithGST = New Global.System.Data.DataColumn("DocumentItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithGST)
            Me.columnDocumentItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("DocumentItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithoutGST)
            Me.columnDocumentItemGSTAmount = New Global.System.Data.DataColumn("DocumentItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTAmount)
            Me.columnDocumentItemLocalGSTAmount = New Global.System.Data.DataColumn("DocumentItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTAmount)
            Me.columnDocumentLocalItemGrossTotal = New Global.System.Data.DataColumn("DocumentLocalItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotal)
            Me.columnDocumentLocalItemGrossTotalWithGST = New Global.System.Data.DataColumn("DocumentLocalItemGrossTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotalWithGST)
            Me.columnDocumentLocalItemGrossTotalWithoutGST = New Global.System.Data.DataColumn("DocumentLocalItemGrossTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotalWithoutGST)
            Me.columnDocumentLocalItemDiscountTotalWithGST = New Global.System.Data.DataColumn("DocumentLocalItemDiscountTotalWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemDiscountTotalWithGST)
            Me.columnDocumentLocalItemDiscountTotalWithoutGST = New Global.System.Data.DataColumn("DocumentLocalItemDiscountTotalWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemDiscountTotalWithoutGST)
            Me.columnDocumentLocalItemTotalPriceWithGST = New Global.System.Data.DataColumn("DocumentLocalItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTotalPriceWithGST)
            Me.columnDocumentLocalItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("DocumentLocalItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTotalPriceWithoutGST)
            Me.columnDocumentItemGSTAdjustmentAmount = New Global.System.Data.DataColumn("DocumentItemGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTAdjustmentAmount)
            Me.columnDocumentItemLocalGSTAdjustmentAmount = New Global.System.Data.DataColumn("DocumentItemLocalGSTAdjustmentAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTAdjustmentAmount)
            Me.columnDocumentItemGSTSystemAmount = New Global.System.Data.DataColumn("DocumentItemGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTSystemAmount)
            Me.columnDocumentItemLocalGSTSystemAmount = New Global.System.Data.DataColumn("DocumentItemLocalGSTSystemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTSystemAmount)
            Me.columnAcPurchaseGroupMID = New Global.System.Data.DataColumn("AcPurchaseGroupMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPurchaseGroupMID)
            Me.columnIsEnableSLT = New Global.System.Data.DataColumn("IsEnableSLT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnIsEnableSVT = New Global.System.Data.DataColumn("IsEnableSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCusQuotationM", New Global.System.Data.DataColumn() {Me.columnAcSupQuickInvoiceMID}, true))
            Me.columnAcSupQuickInvoiceMID.AllowDBNull = false
            Me.columnAcSupQuickInvoiceMID.Unique = true
            Me.columnAcSupQuickInvoiceMID.Caption = "Document Number"
            Me.columnAcSupQuickInvoiceMID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDocumentItemGrossTotal.AllowDBNull = false
            Me.columnDocumentItemGrossTotal.Caption = "Item Gross Total"
            Me.columnDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentItemDiscountTotal.Caption = "Item Discount Total"
            Me.columnDocumentItemTotalPrice.AllowDBNull = false
            Me.columnDocumentItemTotalPrice.Caption = "Item Total Price"
            Me.columnDocumentLocalItemTotalPrice.AllowDBNull = false
            Me.columnDocumentLocalItemTotalPrice.Caption = "Local Item Total Price"
            Me.columnDocumentLocalItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentLocalItemDiscountTotal.Caption = "Local Item Discount Total"
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 50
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
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnDocumentItemTaxTotal.AllowDBNull = false
            Me.columnDocumentItemTaxTotal.Caption = "Item Tax Total"
            Me.columnDocumentLocalItemTaxTotal.Caption = "Loca Item Total Tax"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnIsEnableGST.AllowDBNull = false
            Me.columnIsEnableGST.Caption = "Is Enable GST"
            Me.columnIsEnableGST.MaxLength = 1
            Me.columnDocumentItemGrossTotalWithGST.AllowDBNull = false
            Me.columnDocumentItemGrossTotalWithGST.Caption = "Item Gross Total (With GST)"
            Me.columnDocumentItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentItemGrossTotalWithoutGST.Caption = "Item Gross Total (Without GST)"
            Me.columnDocumentItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnDocumentItemDiscountAmountWithGST.Caption = "Item Discount Total (With GST)"
            Me.columnDocumentItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnDocumentItemDiscountAmountWithoutGST.Caption = "Item Discount Total (Without GST)"
            Me.columnDocumentItemTotalPriceWithGST.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithGST.Caption = "Item Total Price (With GST)"
            Me.columnDocumentItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithoutGST.Caption = "Item Total Price (Without GST)"
            Me.columnDocumentItemGSTAmount.AllowDBNull = false
            Me.columnDocumentItemGSTAmount.Caption = "Total GST Amount"
            Me.columnDocumentItemLocalGSTAmount.AllowDBNull = false
            Me.columnDocumentItemLocalGSTAmount.Caption = "Total GST Amount (Local)"
            Me.columnDocumentLocalItemGrossTotal.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotal.Caption = "Local Item Gross Total"
            Me.columnDocumentLocalItemGrossTotalWithGST.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotalWithGST.Caption = "Local Item Gross Total (With GST)"
            Me.columnDocumentLocalItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotalWithoutGST.Caption = "Local Item Gross Total (Without GST)"
            Me.columnDocumentLocalItemDiscountTotalWithGST.AllowDBNull = false
            Me.columnDocumentLocalItemDiscountTotalWithGST.Caption = "Local Item Discount Total (With GST)"
            Me.columnDocumentLocalItemDiscountTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalItemDiscountTotalWithoutGST.Caption = "Local Item Discount Total (Without GST)"
            Me.columnDocumentLocalItemTotalPriceWithGST.AllowDBNull = false
            Me.columnDocumentLocalItemTotalPriceWithGST.Caption = "Local Item Total (With GST)"
            Me.columnDocumentLocalItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalItemTotalPriceWithoutGST.Caption = "Local Item Total (Without GST)"
            Me.columnDocumentItemGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentItemGSTAdjustmentAmount.Caption = "Total GST Adjustment Amount"
            Me.columnDocumentItemLocalGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentItemLocalGSTAdjustmentAmount.Caption = "Local Total GST Adjustment Amount"
            Me.columnDocumentItemGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentItemGSTSystemAmount.Caption = "Total Item GST System Amount"
            Me.columnDocumentItemLocalGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentItemLocalGSTSystemAmount.Caption = "Local Total Item GST System Amount"
            Me.columnAcPurchaseGroupMID.Caption = "Purchase Group ID"
            Me.columnIsEnableSLT.AllowDBNull = false
            Me.columnIsEnableSLT.Caption = "Is Enable SLT"
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnIsEnableSVT.AllowDBNull = false
            Me.columnIsEnableSVT.Caption = "Is Enable SVT"
            Me.columnIsEnableSVT.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupQuickInvoiceMRow() As AcSupQuickInvoiceMRow
            Return CType(Me.NewRow,AcSupQuickInvoiceMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupQuickInvoiceMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupQuickInvoiceMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcSupQuickInvoiceMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcSupQuickInvoiceMRowChanged(Me, New AcSupQuickInvoiceMRowChangeEvent(CType(e.Row,AcSupQuickInvoiceMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcSupQuickInvoiceMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcSupQuickInvoiceMRowChanging(Me, New AcSupQuickInvoiceMRowChangeEvent(CType(e.Row,AcSupQuickInvoiceMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcSupQuickInvoiceMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcSupQuickInvoiceMRowDeleted(Me, New AcSupQuickInvoiceMRowChangeEvent(CType(e.Row,AcSupQuickInvoiceMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcSupQuickInvoiceMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcSupQuickInvoiceMRowDeleting(Me, New AcSupQuickInvoiceMRowChangeEvent(CType(e.Row,AcSupQuickInvoiceMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupQuickInvoiceMRow(ByVal row As AcSupQuickInvoiceMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21970AcSupQuickInvoiceMDM = New ims21970AcSupQuickInvoiceMDM()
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
            attribute2.FixedValue = "AcSupQuickInvoiceMDataTable"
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

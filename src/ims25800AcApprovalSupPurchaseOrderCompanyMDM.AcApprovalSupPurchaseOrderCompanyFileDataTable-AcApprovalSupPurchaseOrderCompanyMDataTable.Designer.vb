Option Strict Off
Option Explicit On

Partial Public Class ims25800AcApprovalSupPurchaseOrderCompanyMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderCompanyFileDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderCompanyFileRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcApprovalSupPurchaseOrderCompanyFileID(ByVal AcApprovalSupPurchaseOrderCompanyFileID As String) As AcApprovalSupPurchaseOrderCompanyFileRow
            Return CType(Me.Rows.Find(New Object() {AcApprovalSupPurchaseOrderCompanyFileID}),AcApprovalSupPurchaseOrderCompanyFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcApprovalSupPurchaseOrderCompanyFileDataTable = CType(MyBase.Clone,AcApprovalSupPurchaseOrderCompanyFileDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcApprovalSupPurchaseOrderCompanyFileDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcApprovalSupPurchaseOrderCompanyFileID = MyBase.Columns("AcApprovalSupPurchaseOrderCompanyFileID")
            Me.columnAcApprovalSupPurchaseOrderCompanyMID = MyBase.Columns("AcApprovalSupPurchaseOrderCompanyMID")
            Me.columnFileDisplaySeq = MyBase.Columns("FileDisplaySeq")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnFileDescription = MyBase.Columns("FileDescription")
            Me.columnFileAttachment = MyBase.Columns("FileAttachment")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcApprovalSupPurchaseOrderCompanyFileID = New Global.System.Data.DataColumn("AcApprovalSupPurchaseOrderCompanyFileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalSupPurchaseOrderCompanyFileID)
            Me.columnAcApprovalSupPurchaseOrderCompanyMID = New Global.System.Data.DataColumn("AcApprovalSupPurchaseOrderCompanyMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcApprovalSupPurchaseOrderCompanyMID)
            Me.columnFileDisplaySeq = New Global.System.Data.DataColumn("FileDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileDisplaySeq)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnFileDescription = New Global.System.Data.DataColumn("FileDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileDescription)
            Me.columnFileAttachment = New Global.System.Data.DataColumn("FileAttachment", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileAttachment)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcApprovalSupPurchaseOrderFile", New Global.System.Data.DataColumn() {Me.columnAcApprovalSupPurchaseOrderCompanyFileID}, true))
            Me.columnAcApprovalSupPurchaseOrderCompanyFileID.AllowDBNull = false
            Me.columnAcApprovalSupPurchaseOrderCompanyFileID.Unique = true
            Me.columnAcApprovalSupPurchaseOrderCompanyFileID.Caption = "AcApprovalSupPurchaseOrderFileID"
            Me.columnAcApprovalSupPurchaseOrderCompanyFileID.MaxLength = 40
            Me.columnAcApprovalSupPurchaseOrderCompanyMID.AllowDBNull = false
            Me.columnAcApprovalSupPurchaseOrderCompanyMID.MaxLength = 20
            Me.columnFileDisplaySeq.AllowDBNull = false
            Me.columnFileName.AllowDBNull = false
            Me.columnFileName.MaxLength = 100
            Me.columnFileDescription.AllowDBNull = false
            Me.columnFileDescription.MaxLength = 100
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcApprovalSupPurchaseOrderCompanyFileRow() As AcApprovalSupPurchaseOrderCompanyFileRow
            Return CType(Me.NewRow,AcApprovalSupPurchaseOrderCompanyFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcApprovalSupPurchaseOrderCompanyFileRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcApprovalSupPurchaseOrderCompanyFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcApprovalSupPurchaseOrderCompanyFileRowChangedEvent) Is Nothing) Then
                RaiseEvent AcApprovalSupPurchaseOrderCompanyFileRowChanged(Me, New AcApprovalSupPurchaseOrderCompanyFileRowChangeEvent(CType(e.Row,AcApprovalSupPurchaseOrderCompanyFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcApprovalSupPurchaseOrderCompanyFileRowChangingEvent) Is Nothing) Then
                RaiseEvent AcApprovalSupPurchaseOrderCompanyFileRowChanging(Me, New AcApprovalSupPurchaseOrderCompanyFileRowChangeEvent(CType(e.Row,AcApprovalSupPurchaseOrderCompanyFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcApprovalSupPurchaseOrderCompanyFileRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcApprovalSupPurchaseOrderCompanyFileRowDeleted(Me, New AcApprovalSupPurchaseOrderCompanyFileRowChangeEvent(CType(e.Row,AcApprovalSupPurchaseOrderCompanyFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcApprovalSupPurchaseOrderCompanyFileRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcApprovalSupPurchaseOrderCompanyFileRowDeleting(Me, New AcApprovalSupPurchaseOrderCompanyFileRowChangeEvent(CType(e.Row,AcApprovalSupPurchaseOrderCompanyFileRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcApprovalSupPurchaseOrderCompanyFileRow(ByVal row As AcApprovalSupPurchaseOrderCompanyFileRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25800AcApprovalSupPurchaseOrderCompanyMDM = New ims25800AcApprovalSupPurchaseOrderCompanyMDM()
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
            attribute2.FixedValue = "AcApprovalSupPurchaseOrderCompanyFileDataTable"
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
    Partial Public Class AcApprovalSupPurchaseOrderCompanyMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcApprovalSupPurchaseOrderCompanyMRow)
        
        Private columnAcApprovalSupPurchaseOrderCompanyMID As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDeliveryDate As Global.System.Data.DataColumn
        
        Private columnAcTermID As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnIsCancel As Global.System.Data.DataColumn
        
        Private columnShipToShipVia As Global.System.Data.DataColumn
        
        Private columnShipToAddress1 As Global.System.Data.DataColumn
        
        Private columnShipToAddress2 As Global.System.Data.DataColumn
        
        Private columnShipToAddress3 As Global.System.Data.DataColumn
        
        Private columnShipToAddress4 As Global.System.Data.DataColumn
        
        Private columnShipToPhone1 As Global.System.Data.DataColumn
        
        Private columnShipToPhone2 As Global.System.Data.DataColumn
        
        Private columnShipToFax As Global.System.Data.DataColumn
        
        Private columnShipToContact1 As Global.System.Data.DataColumn
        
        Private columnShipToContact2 As Global.System.Data.DataColumn
        
        Private columnShipToAttention As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnImportDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsEnableGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoTrade As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAccountNoDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoTax As Global.System.Data.DataColumn
        
        Private columnAcPurchaseGroupMID As Global.System.Data.DataColumn
        
        Private columnIsConsignmentINStockOnly As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnApprovalStatus As Global.System.Data.DataColumn
        
        Private columnApprovalAcUserID As Global.System.Data.DataColumn
        
        Private columnApprovalAcUserName As Global.System.Data.DataColumn
        
        Private columnApprovalRemark As Global.System.Data.DataColumn
        
        Private columnApprovalDate As Global.System.Data.DataColumn
        
        Private columnApprovalDateTime As Global.System.Data.DataColumn
        
        Private columnAcSupApprovalID As Global.System.Data.DataColumn
        
        Private columnAcShippingMethodID As Global.System.Data.DataColumn
        
        Private columnDocumentImportFileName As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnRequestDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnRequestDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnRequestDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalItemDiscountTotalWithGST As Global.System.Data.DataColumn
        
        Private columnRequestDocumentLocalItemDiscountTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentApprovalStatus As Global.System.Data.DataColumn
        
        Private columnDocumentApprovalPerformedBy As Global.System.Data.DataColumn
        
        Private columnDocumentApprovalPerformedDate As Global.System.Data.DataColumn
        
        Private columnDocumentApprovalRemark As Global.System.Data.DataColumn
        
        Private columnAcApprovalFlowID As Global.System.Data.DataColumn
        
        Private columnAcApprovalFlowTierID As Global.System.Data.DataColumn
        
        Private columnAcApprovalFlowTierLevelID As Global.System.Data.DataColumn
        
        Private columnApprovalLevelRequired As Global.System.Data.DataColumn
        
        Private columnApprovalLevelCurrent As Global.System.Data.DataColumn
        
        Private columnAcSupPurchaseOrderMID As Global.System.Data.DataColumn
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnAcTermDesc As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAccountDescTrade As Global.System.Data.DataColumn
        
        Private columnAccountDescTax As Global.System.Data.DataColumn
        
        Private columnAccountDescDiscount As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnIsAllowExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnLocalCreditLimit As Global.System.Data.DataColumn
        
        Private columnLocalBalanceAmount As Global.System.Data.DataColumn
        
        Private columnLongestOutstandingDate As Global.System.Data.DataColumn
        
        Private columnLongestOustandingDays As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditTerm As Global.System.Data.DataColumn
        
        Private columnIsExceedCreditLimit As Global.System.Data.DataColumn
        
        Private columnTermDays As Global.System.Data.DataColumn
        
        Private columnAcShippingMethodDesc As Global.System.Data.DataColumn
        
        Private columnAcApprovalDocumentFlowID As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentID As Global.System.Data.DataColumn
        
        Private columnIsEnableStockControlByStockDepartment As Global.System.Data.DataColumn
        
        Private columnApprovalTier As Global.System.Data.DataColumn
        
        Private columnApprovalTierAmountFrom As Global.System.Data.DataColumn
        
        Private columnApprovalTierAmountTo As Global.System.Data.DataColumn
        
        Private columnApprovalUserCountRequired As Global.System.Data.DataColumn
        
        Private columnApprovalUserCountCurrent As Global.System.Data.DataColumn
        
        Private columnIsEnableAutoApproval As Global.System.Data.DataColumn
        
        Private columnAutoApprovalAction As Global.System.Data.DataColumn
        
        Private columnAutoApprovalCutOffGracePeriodInHour As Global.System.Data.DataColumn
        
        Private columnAutoApprovalCutOffDayID As Global.System.Data.DataColumn
        
        Private columnAutoApprovalCutOffHourID As Global.System.Data.DataColumn
        
        Private columnAutoApprovalCutOffDayOfWeek As Global.System.Data.DataColumn
        
        Private columnAutoApprovalCutOffTimeID As Global.System.Data.DataColumn
        
        Private columnAutoApprovalDateScheduled As Global.System.Data.DataColumn
        
        Private columnAutoApprovalDatePerformed As Global.System.Data.DataColumn
        
        Private columnApprovalRequestDate As Global.System.Data.DataColumn
        
        Private columnApprovalUserListCurrent As Global.System.Data.DataColumn
        
        Private columnPurchaseOrderExpiryDate As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST_Cost As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST_Sell As Global.System.Data.DataColumn
        
        Private columnDocumentGrossProfitAmount As Global.System.Data.DataColumn
        
        Private columnDocumentGrossProfitPercent As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcApprovalSupPurchaseOrderCompanyM"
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
        Public ReadOnly Property AcApprovalSupPurchaseOrderCompanyMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcApprovalSupPurchaseOrderCompanyMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentDate
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcApprovalSupPurchaseOrderCompanyMRowChanging As AcApprovalSupPurchaseOrderCompanyMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcApprovalSupPurchaseOrderCompanyMRowChanged As AcApprovalSupPurchaseOrderCompanyMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcApprovalSupPurchaseOrderCompanyMRowDeleting As AcApprovalSupPurchaseOrderCompanyMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcApprovalSupPurchaseOrderCompanyMRowDeleted As AcApprovalSupPurchaseOrderCompanyMRowChangeEventHandler
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21070AcDepositDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMPaymentDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMPaymentRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSMPaymentRowChanged As AcCSMPaymentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSMPaymentRowDeleting As AcCSMPaymentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSMPaymentRowDeleted As AcCSMPaymentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCSMPaymentRow(ByVal row As AcCSMPaymentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCSMPaymentRow(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal AcPaymentCode As String, ByVal Amount As Decimal, ByVal CardNo As String, ByVal ApprovalCode As String, ByVal BankCharges As Decimal, ByVal BankName As String, ByVal CardName As String, ByVal PaymentType As String, ByVal AcPaymentDesc As String, ByVal DepositNo As String, ByVal DepositDate As Date, ByVal DepositTime As Date, ByVal CreateBy As String, ByVal EwalletPaymentType As String) As AcCSMPaymentRow
            Dim rowAcCSMPaymentRow As AcCSMPaymentRow = CType(Me.NewRow,AcCSMPaymentRow)
            Dim columnValuesArray() As Object = New Object() {DocumentNo, ItemNo, AcPaymentCode, Amount, CardNo, ApprovalCode, BankCharges, BankName, CardName, PaymentType, AcPaymentDesc, DepositNo, DepositDate, DepositTime, CreateBy, EwalletPaymentType}
            rowAcCSMPaymentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCSMPaymentRow)
            Return rowAcCSMPaymentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByDocumentNoItemNo(ByVal DocumentNo As String, ByVal ItemNo As Integer) As AcCSMPaymentRow
            Return CType(Me.Rows.Find(New Object() {DocumentNo, ItemNo}),AcCSMPaymentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCSMPaymentDataTable = CType(MyBase.Clone,AcCSMPaymentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCSMPaymentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnAcPaymentCode = MyBase.Columns("AcPaymentCode")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnCardNo = MyBase.Columns("CardNo")
            Me.columnApprovalCode = MyBase.Columns("ApprovalCode")
            Me.columnBankCharges = MyBase.Columns("BankCharges")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnCardName = MyBase.Columns("CardName")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnAcPaymentDesc = MyBase.Columns("AcPaymentDesc")
            Me.columnDepositNo = MyBase.Columns("DepositNo")
            Me.columnDepositDate = MyBase.Columns("DepositDate")
            Me.columnDepositTime = MyBase.Columns("DepositTime")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnEwalletPaymentType = MyBase.Columns("EwalletPaymentType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentNo = New Global.System.Data.DataColumn("DocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNo)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnAcPaymentCode = New Global.System.Data.DataColumn("AcPaymentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPaymentCode)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnCardNo = New Global.System.Data.DataColumn("CardNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNo)
            Me.columnApprovalCode = New Global.System.Data.DataColumn("ApprovalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalCode)
            Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnCardName = New Global.System.Data.DataColumn("CardName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardName)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnAcPaymentDesc = New Global.System.Data.DataColumn("AcPaymentDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPaymentDesc)
            Me.columnDepositNo = New Global.System.Data.DataColumn("DepositNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositNo)
            Me.columnDepositDate = New Global.System.Data.DataColumn("DepositDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositDate)
            Me.columnDepositTime = New Global.System.Data.DataColumn("DepositTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositTime)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnEwalletPaymentType = New Global.System.Data.DataColumn("EwalletPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEwalletPaymentType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcCSMPayment", New Global.System.Data.DataColumn() {Me.columnDocumentNo, Me.columnItemNo}, true))
            Me.columnDocumentNo.AllowDBNull = false
            Me.columnDocumentNo.Caption = "Document Number"
            Me.columnDocumentNo.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnAcPaymentCode.AllowDBNull = false
            Me.columnAcPaymentCode.Caption = "Payment Code"
            Me.columnAcPaymentCode.MaxLength = 10
            Me.columnAmount.AllowDBNull = false
            Me.columnCardNo.Caption = "Card Number"
            Me.columnCardNo.MaxLength = 50
            Me.columnApprovalCode.Caption = "Approval Code"
            Me.columnApprovalCode.MaxLength = 50
            Me.columnBankCharges.AllowDBNull = false
            Me.columnBankCharges.Caption = "Bank Charge"
            Me.columnBankName.Caption = "Bank Name"
            Me.columnBankName.MaxLength = 100
            Me.columnCardName.Caption = "Card Name"
            Me.columnCardName.MaxLength = 100
            Me.columnPaymentType.AllowDBNull = false
            Me.columnPaymentType.Caption = "Payment Type"
            Me.columnPaymentType.MaxLength = 10
            Me.columnAcPaymentDesc.AllowDBNull = false
            Me.columnAcPaymentDesc.Caption = "Payment Description"
            Me.columnAcPaymentDesc.MaxLength = 50
            Me.columnDepositNo.Caption = "Deposit Number"
            Me.columnDepositNo.MaxLength = 20
            Me.columnDepositDate.Caption = "Deposit Date"
            Me.columnDepositTime.Caption = "Deposit Time"
            Me.columnCreateBy.Caption = "Deposit Received By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEwalletPaymentType.Caption = "E-Wallet Payment Type"
            Me.columnEwalletPaymentType.MaxLength = 50
            Me.ExtendedProperties.Add("Generator_RowClassName", "AcCSMPaymentRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "AcCSMPaymentRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "AcCSMPaymentRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "AcCSMPaymentDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableAcCSMPayment")
            Me.ExtendedProperties.Add("Generator_UserTableName", "AcCSMPaymentDeposit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCSMPaymentRow() As AcCSMPaymentRow
            Return CType(Me.NewRow,AcCSMPaymentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCSMPaymentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCSMPaymentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcCSMPaymentRowChanged(Me, New AcCSMPaymentRowChangeEvent(CType(e.Row,AcCSMPaymentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcCSMPaymentRowChanging(Me, New AcCSMPaymentRowChangeEvent(CType(e.Row,AcCSMPaymentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCSMPaymentRowDeleted(Me, New AcCSMPaymentRowChangeEvent(CType(e.Row,AcCSMPaymentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCSMPaymentRowDeleting(Me, New AcCSMPaymentRowChangeEvent(CType(e.Row,AcCSMPaymentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCSMPaymentRow(ByVal row As AcCSMPaymentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims21070AcDepositDM = New ims21070AcDepositDM()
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
            attribute2.FixedValue = "AcCSMPaymentDataTable"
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
    Partial Public Class AcCSMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMRow)
        
        Private columnDocumentNo As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnAcTerminalID As Global.System.Data.DataColumn
        
        Private columnAcCustomerID As Global.System.Data.DataColumn
        
        Private columnAcSalesmanID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentTime As Global.System.Data.DataColumn
        
        Private columnDocumentStatus As Global.System.Data.DataColumn
        
        Private columnAcPersonalID As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnTableNo As Global.System.Data.DataColumn
        
        Private columnPaxCount As Global.System.Data.DataColumn
        
        Private columnAmountCash As Global.System.Data.DataColumn
        
        Private columnAmountCard As Global.System.Data.DataColumn
        
        Private columnAmountOther As Global.System.Data.DataColumn
        
        Private columnAmountChange As Global.System.Data.DataColumn
        
        Private columnAmountGross As Global.System.Data.DataColumn
        
        Private columnAmountDiscount As Global.System.Data.DataColumn
        
        Private columnAmountGovernmentTax As Global.System.Data.DataColumn
        
        Private columnAmountServiceCharge As Global.System.Data.DataColumn
        
        Private columnAmountBankCharge As Global.System.Data.DataColumn
        
        Private columnAmountCentBalance As Global.System.Data.DataColumn
        
        Private columnAmountNet As Global.System.Data.DataColumn
        
        Private columnAmountFinal As Global.System.Data.DataColumn
        
        Private columnAcDiscountCode As Global.System.Data.DataColumn
        
        Private columnDiscountReason As Global.System.Data.DataColumn
        
        Private columnRefundReceiptNo As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCustomerName As Global.System.Data.DataColumn
        
        Private columnAcSalesmanName As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnAcDiscountDesc As Global.System.Data.DataColumn
        
        Private columnAcCountryID As Global.System.Data.DataColumn
        
        Private columnIsEnableGST As Global.System.Data.DataColumn
        
        Private columnAmountGST As Global.System.Data.DataColumn
        
        Private columnAmountLocalGST As Global.System.Data.DataColumn
        
        Private columnAmountGSTExclusive As Global.System.Data.DataColumn
        
        Private columnAmountLocalGSTExclusive As Global.System.Data.DataColumn
        
        Private columnAcTaxIDServiceCharge As Global.System.Data.DataColumn
        
        Private columnIsServiceChargeCompoundTax As Global.System.Data.DataColumn
        
        Private columnAmountServiceChargeGSTAmount As Global.System.Data.DataColumn
        
        Private columnAmountServiceChargeWithGSTAmount As Global.System.Data.DataColumn
        
        Private columnAmountServiceChargeWithoutGSTAmount As Global.System.Data.DataColumn
        
        Private columnAmountItemAmountTotal As Global.System.Data.DataColumn
        
        Private columnAmountItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnAmountGSTTotal As Global.System.Data.DataColumn
        
        Private columnAmountOtherBalance As Global.System.Data.DataColumn
        
        Private columnAcTaxIDDeposit As Global.System.Data.DataColumn
        
        Private columnIsDepositCompoundTax As Global.System.Data.DataColumn
        
        Private columnDepositGSTPercent As Global.System.Data.DataColumn
        
        Private columnAmountDepositWithGSTAmount As Global.System.Data.DataColumn
        
        Private columnAmountDepositWithoutGSTAmount As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAccountNoBankCharge As Global.System.Data.DataColumn
        
        Private columnAccountNoServiceCharge As Global.System.Data.DataColumn
        
        Private columnAccountNoServiceChargeGST As Global.System.Data.DataColumn
        
        Private columnAccountNoDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoTax As Global.System.Data.DataColumn
        
        Private columnAccountNoRoundCent As Global.System.Data.DataColumn
        
        Private columnAccountNoOtherBalance As Global.System.Data.DataColumn
        
        Private columnAccountNoSalesCashCollect As Global.System.Data.DataColumn
        
        Private columnAccountNoDepositGST As Global.System.Data.DataColumn
        
        Private columnAcCountryName As Global.System.Data.DataColumn
        
        Private columnAccountDescBankCharge As Global.System.Data.DataColumn
        
        Private columnAccountDescServiceCharge As Global.System.Data.DataColumn
        
        Private columnAccountDescServiceChargeGST As Global.System.Data.DataColumn
        
        Private columnAccountDescTax As Global.System.Data.DataColumn
        
        Private columnAccountDescDiscount As Global.System.Data.DataColumn
        
        Private columnAccountDescRoundCent As Global.System.Data.DataColumn
        
        Private columnAccountDescOtherBalance As Global.System.Data.DataColumn
        
        Private columnAccountDescSalesCashCollect As Global.System.Data.DataColumn
        
        Private columnAccountDescDepositGST As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnRefNo As Global.System.Data.DataColumn
        
        Private columnDepositCollectionDate As Global.System.Data.DataColumn
        
        Private columnIsDepositVoid As Global.System.Data.DataColumn
        
        Private columnDepositRemark As Global.System.Data.DataColumn
        
        Private columnIsDepositRefund As Global.System.Data.DataColumn
        
        Private columnAmountDepositTotal As Global.System.Data.DataColumn
        
        Private columnAmountDepositGSTAmount As Global.System.Data.DataColumn
        
        Private columnDepositNo As Global.System.Data.DataColumn
        
        Private columnAmountBalance As Global.System.Data.DataColumn
        
        Private columnRecordStatus As Global.System.Data.DataColumn
        
        Private columnIsRoundCent As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnEyePractitioner As Global.System.Data.DataColumn
        
        Private columnAcPOSOrderStatusID As Global.System.Data.DataColumn
        
        Private columnRefundReason As Global.System.Data.DataColumn
        
        Private columnRefundReasonRemark As Global.System.Data.DataColumn
        
        Private columnRefundApprovedBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcCSMDeposit"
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
        
    End Class
    
End Class

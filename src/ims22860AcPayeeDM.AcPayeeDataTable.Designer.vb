Option Strict Off
Option Explicit On

Partial Public Class ims22860AcPayeeDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPayeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPayeeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ResidentIDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidentIDType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ResidentIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidentIDNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ResidentPurposeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidentPurposeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ResidentReasonOfPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidentReasonOfPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DuitNowCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuitNowCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JomPayCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJomPayCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSendEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSendEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillPaymentMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillPaymentMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillPaymentMethodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillerCodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillerCodeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcBillerCodeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcBillerCodeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPayeeRow
            Get
                Return CType(Me.Rows(index),AcPayeeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPayeeRow(ByVal row As AcPayeeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPayeeRow( _
                    ByVal AcPayeeID As String,  _
                    ByVal AcPayeeName As String,  _
                    ByVal BillingAddress1 As String,  _
                    ByVal BillingAddress2 As String,  _
                    ByVal BillingAddress3 As String,  _
                    ByVal BillingAddress4 As String,  _
                    ByVal BillingTel1 As String,  _
                    ByVal BillingTel2 As String,  _
                    ByVal BillingFax1 As String,  _
                    ByVal BillingFax2 As String,  _
                    ByVal BillingPostalCode As String,  _
                    ByVal BillingContact1 As String,  _
                    ByVal BillingContact2 As String,  _
                    ByVal BillingEmail As String,  _
                    ByVal BillingHomePage As String,  _
                    ByVal IsActive As String,  _
                    ByVal Notes As String,  _
                    ByVal ResidentStatus As String,  _
                    ByVal ResidentIDType As String,  _
                    ByVal ResidentIDNumber As String,  _
                    ByVal ResidentPurposeCode As String,  _
                    ByVal ResidentReasonOfPayment As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal BankAccCount As Integer,  _
                    ByVal DuitNowCount As Integer,  _
                    ByVal JomPayCount As Integer,  _
                    ByVal IsSendEmail As String,  _
                    ByVal AcBillPaymentMethodID As String,  _
                    ByVal AcBillPaymentMethodDesc As String,  _
                    ByVal PaymentType As String,  _
                    ByVal AcBillerCodeID As String,  _
                    ByVal AcBillerCodeDesc As String) As AcPayeeRow
            Dim rowAcPayeeRow As AcPayeeRow = CType(Me.NewRow,AcPayeeRow)
            Dim columnValuesArray() As Object = New Object() {AcPayeeID, AcPayeeName, BillingAddress1, BillingAddress2, BillingAddress3, BillingAddress4, BillingTel1, BillingTel2, BillingFax1, BillingFax2, BillingPostalCode, BillingContact1, BillingContact2, BillingEmail, BillingHomePage, IsActive, Notes, ResidentStatus, ResidentIDType, ResidentIDNumber, ResidentPurposeCode, ResidentReasonOfPayment, CreateBy, CreateDate, EditBy, EditDate, Stamp, BankAccCount, DuitNowCount, JomPayCount, IsSendEmail, AcBillPaymentMethodID, AcBillPaymentMethodDesc, PaymentType, AcBillerCodeID, AcBillerCodeDesc}
            rowAcPayeeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPayeeRow)
            Return rowAcPayeeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPayeeID(ByVal AcPayeeID As String) As AcPayeeRow
            Return CType(Me.Rows.Find(New Object() {AcPayeeID}),AcPayeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcPayeeDataTable = CType(MyBase.Clone,AcPayeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcPayeeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPayeeID = MyBase.Columns("AcPayeeID")
            Me.columnAcPayeeName = MyBase.Columns("AcPayeeName")
            Me.columnBillingAddress1 = MyBase.Columns("BillingAddress1")
            Me.columnBillingAddress2 = MyBase.Columns("BillingAddress2")
            Me.columnBillingAddress3 = MyBase.Columns("BillingAddress3")
            Me.columnBillingAddress4 = MyBase.Columns("BillingAddress4")
            Me.columnBillingTel1 = MyBase.Columns("BillingTel1")
            Me.columnBillingTel2 = MyBase.Columns("BillingTel2")
            Me.columnBillingFax1 = MyBase.Columns("BillingFax1")
            Me.columnBillingFax2 = MyBase.Columns("BillingFax2")
            Me.columnBillingPostalCode = MyBase.Columns("BillingPostalCode")
            Me.columnBillingContact1 = MyBase.Columns("BillingContact1")
            Me.columnBillingContact2 = MyBase.Columns("BillingContact2")
            Me.columnBillingEmail = MyBase.Columns("BillingEmail")
            Me.columnBillingHomePage = MyBase.Columns("BillingHomePage")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnResidentStatus = MyBase.Columns("ResidentStatus")
            Me.columnResidentIDType = MyBase.Columns("ResidentIDType")
            Me.columnResidentIDNumber = MyBase.Columns("ResidentIDNumber")
            Me.columnResidentPurposeCode = MyBase.Columns("ResidentPurposeCode")
            Me.columnResidentReasonOfPayment = MyBase.Columns("ResidentReasonOfPayment")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnBankAccCount = MyBase.Columns("BankAccCount")
            Me.columnDuitNowCount = MyBase.Columns("DuitNowCount")
            Me.columnJomPayCount = MyBase.Columns("JomPayCount")
            Me.columnIsSendEmail = MyBase.Columns("IsSendEmail")
            Me.columnAcBillPaymentMethodID = MyBase.Columns("AcBillPaymentMethodID")
            Me.columnAcBillPaymentMethodDesc = MyBase.Columns("AcBillPaymentMethodDesc")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnAcBillerCodeID = MyBase.Columns("AcBillerCodeID")
            Me.columnAcBillerCodeDesc = MyBase.Columns("AcBillerCodeDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPayeeID = New Global.System.Data.DataColumn("AcPayeeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPayeeID)
            Me.columnAcPayeeName = New Global.System.Data.DataColumn("AcPayeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPayeeName)
            Me.columnBillingAddress1 = New Global.System.Data.DataColumn("BillingAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress1)
            Me.columnBillingAddress2 = New Global.System.Data.DataColumn("BillingAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress2)
            Me.columnBillingAddress3 = New Global.System.Data.DataColumn("BillingAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress3)
            Me.columnBillingAddress4 = New Global.System.Data.DataColumn("BillingAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAddress4)
            Me.columnBillingTel1 = New Global.System.Data.DataColumn("BillingTel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel1)
            Me.columnBillingTel2 = New Global.System.Data.DataColumn("BillingTel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTel2)
            Me.columnBillingFax1 = New Global.System.Data.DataColumn("BillingFax1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax1)
            Me.columnBillingFax2 = New Global.System.Data.DataColumn("BillingFax2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFax2)
            Me.columnBillingPostalCode = New Global.System.Data.DataColumn("BillingPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingPostalCode)
            Me.columnBillingContact1 = New Global.System.Data.DataColumn("BillingContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact1)
            Me.columnBillingContact2 = New Global.System.Data.DataColumn("BillingContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingContact2)
            Me.columnBillingEmail = New Global.System.Data.DataColumn("BillingEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingEmail)
            Me.columnBillingHomePage = New Global.System.Data.DataColumn("BillingHomePage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingHomePage)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnResidentStatus = New Global.System.Data.DataColumn("ResidentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentStatus)
            Me.columnResidentIDType = New Global.System.Data.DataColumn("ResidentIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentIDType)
            Me.columnResidentIDNumber = New Global.System.Data.DataColumn("ResidentIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentIDNumber)
            Me.columnResidentPurposeCode = New Global.System.Data.DataColumn("ResidentPurposeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentPurposeCode)
            Me.columnResidentReasonOfPayment = New Global.System.Data.DataColumn("ResidentReasonOfPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidentReasonOfPayment)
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
            Me.columnBankAccCount = New Global.System.Data.DataColumn("BankAccCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccCount)
            Me.columnDuitNowCount = New Global.System.Data.DataColumn("DuitNowCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuitNowCount)
            Me.columnJomPayCount = New Global.System.Data.DataColumn("JomPayCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJomPayCount)
            Me.columnIsSendEmail = New Global.System.Data.DataColumn("IsSendEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSendEmail)
            Me.columnAcBillPaymentMethodID = New Global.System.Data.DataColumn("AcBillPaymentMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentMethodID)
            Me.columnAcBillPaymentMethodDesc = New Global.System.Data.DataColumn("AcBillPaymentMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillPaymentMethodDesc)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnAcBillerCodeID = New Global.System.Data.DataColumn("AcBillerCodeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillerCodeID)
            Me.columnAcBillerCodeDesc = New Global.System.Data.DataColumn("AcBillerCodeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcBillerCodeDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcPayeeID}, true))
            Me.columnAcPayeeID.AllowDBNull = false
            Me.columnAcPayeeID.Unique = true
            Me.columnAcPayeeID.Caption = "Payee ID"
            Me.columnAcPayeeID.MaxLength = 20
            Me.columnAcPayeeName.AllowDBNull = false
            Me.columnAcPayeeName.Caption = "Name"
            Me.columnAcPayeeName.MaxLength = 100
            Me.columnBillingAddress1.Caption = "Address 1"
            Me.columnBillingAddress1.MaxLength = 100
            Me.columnBillingAddress2.Caption = "Address 2"
            Me.columnBillingAddress2.MaxLength = 100
            Me.columnBillingAddress3.Caption = "Address 3"
            Me.columnBillingAddress3.MaxLength = 100
            Me.columnBillingAddress4.Caption = "Address 4"
            Me.columnBillingAddress4.MaxLength = 100
            Me.columnBillingTel1.Caption = "Tel 1"
            Me.columnBillingTel1.MaxLength = 100
            Me.columnBillingTel2.Caption = "Tel 2"
            Me.columnBillingTel2.MaxLength = 100
            Me.columnBillingFax1.Caption = "Fax 1"
            Me.columnBillingFax1.MaxLength = 100
            Me.columnBillingFax2.Caption = "Fax 2"
            Me.columnBillingFax2.MaxLength = 100
            Me.columnBillingPostalCode.Caption = "Postal Code"
            Me.columnBillingPostalCode.MaxLength = 10
            Me.columnBillingContact1.Caption = "Contact 1"
            Me.columnBillingContact1.MaxLength = 100
            Me.columnBillingContact2.Caption = "Contact 2"
            Me.columnBillingContact2.MaxLength = 100
            Me.columnBillingEmail.Caption = "Email"
            Me.columnBillingEmail.MaxLength = 100
            Me.columnBillingHomePage.Caption = "Home Page"
            Me.columnBillingHomePage.MaxLength = 300
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnResidentStatus.AllowDBNull = false
            Me.columnResidentStatus.Caption = "Resident Status"
            Me.columnResidentStatus.MaxLength = 1
            Me.columnResidentIDType.Caption = "ID Type"
            Me.columnResidentIDType.MaxLength = 30
            Me.columnResidentIDNumber.Caption = "ID Number"
            Me.columnResidentIDNumber.MaxLength = 20
            Me.columnResidentPurposeCode.Caption = "Purpose Code"
            Me.columnResidentPurposeCode.MaxLength = 20
            Me.columnResidentReasonOfPayment.Caption = "Reason Of Payment"
            Me.columnResidentReasonOfPayment.MaxLength = 100
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnBankAccCount.Caption = "Total Bank Account"
            Me.columnDuitNowCount.Caption = "Total Duit Now Account"
            Me.columnJomPayCount.Caption = "Total Jom Pay Account"
            Me.columnIsSendEmail.AllowDBNull = false
            Me.columnIsSendEmail.MaxLength = 1
            Me.columnAcBillPaymentMethodID.Caption = "Default Bill Payment Method"
            Me.columnAcBillPaymentMethodID.MaxLength = 20
            Me.columnAcBillPaymentMethodDesc.Caption = "Default Bill Payment Method Description"
            Me.columnAcBillPaymentMethodDesc.MaxLength = 100
            Me.columnPaymentType.AllowDBNull = false
            Me.columnPaymentType.Caption = "Payment Type"
            Me.columnPaymentType.MaxLength = 10
            Me.columnAcBillerCodeID.Caption = "Biller Code"
            Me.columnAcBillerCodeID.MaxLength = 20
            Me.columnAcBillerCodeDesc.Caption = "Biller Name"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPayeeRow() As AcPayeeRow
            Return CType(Me.NewRow,AcPayeeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcPayeeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcPayeeRow)
        End Function
        
    End Class
    
End Class

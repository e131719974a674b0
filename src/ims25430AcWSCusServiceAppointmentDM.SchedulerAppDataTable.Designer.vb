Option Strict Off
Option Explicit On


Partial Public Class ims25430AcWSCusServiceAppointmentDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchedulerAppDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchedulerAppRow)
        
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
        Public ReadOnly Property AcCustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSServiceAdvisorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSServiceAdvisorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcWSServiceTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcWSServiceTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingAddress4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingTel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingTel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingFax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingFax1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingFax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingFax2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingPostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingContact1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingContact1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingContact2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingContact2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingHomePageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingHomePage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MobileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAreaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAreaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailGroupCusStatementMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailGroupCusStatementMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcEmailGroupCusStatementMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcEmailGroupCusStatementMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WhatsAppIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhatsAppID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SchedulerAppRow
            Get
                Return CType(Me.Rows(index),SchedulerAppRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedulerAppRowChanging As SchedulerAppRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedulerAppRowChanged As SchedulerAppRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedulerAppRowDeleting As SchedulerAppRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchedulerAppRowDeleted As SchedulerAppRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSchedulerAppRow(ByVal row As SchedulerAppRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSchedulerAppRow( _
                    ByVal AcWSCusServiceAppointmentID As String,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcWSServiceAdvisorID As String,  _
                    ByVal AcWSServiceTypeID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal Status As String,  _
                    ByVal CallInDate As Date,  _
                    ByVal ServiceDate As Date,  _
                    ByVal AcknowledgeRemark As String,  _
                    ByVal Feedback As String,  _
                    ByVal CompletionRemark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCustomerName As String,  _
                    ByVal AcWSServiceAdvisorName As String,  _
                    ByVal AcWSServiceTypeDesc As String,  _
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
                    ByVal MobileNo As String,  _
                    ByVal AcAreaID As String,  _
                    ByVal AcEmailGroupCusStatementMID As String,  _
                    ByVal AcEmailGroupCusStatementMDesc As String,  _
                    ByVal WhatsAppID As String) As SchedulerAppRow
            Dim rowSchedulerAppRow As SchedulerAppRow = CType(Me.NewRow,SchedulerAppRow)
            Dim columnValuesArray() As Object = New Object() {AcWSCusServiceAppointmentID, AcCustomerID, AcCompanyID, AcWSServiceAdvisorID, AcWSServiceTypeID, DocumentDate, Status, CallInDate, ServiceDate, AcknowledgeRemark, Feedback, CompletionRemark, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCustomerName, AcWSServiceAdvisorName, AcWSServiceTypeDesc, BillingAddress1, BillingAddress2, BillingAddress3, BillingAddress4, BillingTel1, BillingTel2, BillingFax1, BillingFax2, BillingPostalCode, BillingContact1, BillingContact2, BillingEmail, BillingHomePage, MobileNo, AcAreaID, AcEmailGroupCusStatementMID, AcEmailGroupCusStatementMDesc, WhatsAppID}
            rowSchedulerAppRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchedulerAppRow)
            Return rowSchedulerAppRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcWSCusServiceAppointmentID(ByVal AcWSCusServiceAppointmentID As String) As SchedulerAppRow
            Return CType(Me.Rows.Find(New Object() {AcWSCusServiceAppointmentID}),SchedulerAppRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SchedulerAppDataTable = CType(MyBase.Clone,SchedulerAppDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SchedulerAppDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcWSCusServiceAppointmentID = MyBase.Columns("AcWSCusServiceAppointmentID")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcWSServiceAdvisorID = MyBase.Columns("AcWSServiceAdvisorID")
            Me.columnAcWSServiceTypeID = MyBase.Columns("AcWSServiceTypeID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCallInDate = MyBase.Columns("CallInDate")
            Me.columnServiceDate = MyBase.Columns("ServiceDate")
            Me.columnAcknowledgeRemark = MyBase.Columns("AcknowledgeRemark")
            Me.columnFeedback = MyBase.Columns("Feedback")
            Me.columnCompletionRemark = MyBase.Columns("CompletionRemark")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnAcWSServiceAdvisorName = MyBase.Columns("AcWSServiceAdvisorName")
            Me.columnAcWSServiceTypeDesc = MyBase.Columns("AcWSServiceTypeDesc")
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
            Me.columnMobileNo = MyBase.Columns("MobileNo")
            Me.columnAcAreaID = MyBase.Columns("AcAreaID")
            Me.columnAcEmailGroupCusStatementMID = MyBase.Columns("AcEmailGroupCusStatementMID")
            Me.columnAcEmailGroupCusStatementMDesc = MyBase.Columns("AcEmailGroupCusStatementMDesc")
            Me.columnWhatsAppID = MyBase.Columns("WhatsAppID")
        End Sub
        
    End Class
    
End Class

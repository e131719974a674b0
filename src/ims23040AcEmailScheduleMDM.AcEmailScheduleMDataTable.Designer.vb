Option Strict Off
Option Explicit On

Partial Public Class ims23040AcEmailScheduleMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEmailScheduleMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcEmailScheduleMRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcEmailScheduleMRow
            Get
                Return CType(Me.Rows(index),AcEmailScheduleMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcEmailScheduleMRow(ByVal row As AcEmailScheduleMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcEmailScheduleMRow(ByVal AcEmailScheduleMID As String, ByVal AcEmailScheduleMDesc As String, ByVal IsActive As String, ByVal AcCompanyID As String, ByVal AcCompanyEmailSettingID As String, ByVal AcCompanyEmailMessageID As String, ByVal Email_TO As String, ByVal Email_CC As String, ByVal Email_BCC As String, ByVal AcObjectID As String, ByVal AcReportFormatID As String, ByVal ScheduleDateFrom As Date, ByVal ScheduleDateTo As Date, ByVal AcUserID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcCompanyEmailSettingDesc As String, ByVal CompanyEmailAddress As String, ByVal CompanyEmailName As String, ByVal AcCompanyEmailMessageDesc As String, ByVal AcUserName As String, ByVal AcUserGroupID As String, ByVal AcUserGroupDesc As String, ByVal ReportTitle As String, ByVal ReportExportFormat As String) As AcEmailScheduleMRow
            Dim rowAcEmailScheduleMRow As AcEmailScheduleMRow = CType(Me.NewRow,AcEmailScheduleMRow)
            Dim columnValuesArray() As Object = New Object() {AcEmailScheduleMID, AcEmailScheduleMDesc, IsActive, AcCompanyID, AcCompanyEmailSettingID, AcCompanyEmailMessageID, Email_TO, Email_CC, Email_BCC, AcObjectID, AcReportFormatID, ScheduleDateFrom, ScheduleDateTo, AcUserID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyEmailSettingDesc, CompanyEmailAddress, CompanyEmailName, AcCompanyEmailMessageDesc, AcUserName, AcUserGroupID, AcUserGroupDesc, ReportTitle, ReportExportFormat}
            rowAcEmailScheduleMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcEmailScheduleMRow)
            Return rowAcEmailScheduleMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcEmailScheduleMID(ByVal AcEmailScheduleMID As String) As AcEmailScheduleMRow
            Return CType(Me.Rows.Find(New Object() {AcEmailScheduleMID}),AcEmailScheduleMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcEmailScheduleMDataTable = CType(MyBase.Clone,AcEmailScheduleMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcEmailScheduleMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcEmailScheduleMID = MyBase.Columns("AcEmailScheduleMID")
            Me.columnAcEmailScheduleMDesc = MyBase.Columns("AcEmailScheduleMDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyEmailSettingID = MyBase.Columns("AcCompanyEmailSettingID")
            Me.columnAcCompanyEmailMessageID = MyBase.Columns("AcCompanyEmailMessageID")
            Me.columnEmail_TO = MyBase.Columns("Email_TO")
            Me.columnEmail_CC = MyBase.Columns("Email_CC")
            Me.columnEmail_BCC = MyBase.Columns("Email_BCC")
            Me.columnAcObjectID = MyBase.Columns("AcObjectID")
            Me.columnAcReportFormatID = MyBase.Columns("AcReportFormatID")
            Me.columnScheduleDateFrom = MyBase.Columns("ScheduleDateFrom")
            Me.columnScheduleDateTo = MyBase.Columns("ScheduleDateTo")
            Me.columnAcUserID = MyBase.Columns("AcUserID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcCompanyEmailSettingDesc = MyBase.Columns("AcCompanyEmailSettingDesc")
            Me.columnCompanyEmailAddress = MyBase.Columns("CompanyEmailAddress")
            Me.columnCompanyEmailName = MyBase.Columns("CompanyEmailName")
            Me.columnAcCompanyEmailMessageDesc = MyBase.Columns("AcCompanyEmailMessageDesc")
            Me.columnAcUserName = MyBase.Columns("AcUserName")
            Me.columnAcUserGroupID = MyBase.Columns("AcUserGroupID")
            Me.columnAcUserGroupDesc = MyBase.Columns("AcUserGroupDesc")
            Me.columnReportTitle = MyBase.Columns("ReportTitle")
            Me.columnReportExportFormat = MyBase.Columns("ReportExportFormat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcEmailScheduleMID = New Global.System.Data.DataColumn("AcEmailScheduleMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailScheduleMID)
            Me.columnAcEmailScheduleMDesc = New Global.System.Data.DataColumn("AcEmailScheduleMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEmailScheduleMDesc)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyEmailSettingID = New Global.System.Data.DataColumn("AcCompanyEmailSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyEmailSettingID)
            Me.columnAcCompanyEmailMessageID = New Global.System.Data.DataColumn("AcCompanyEmailMessageID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyEmailMessageID)
            Me.columnEmail_TO = New Global.System.Data.DataColumn("Email_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_TO)
            Me.columnEmail_CC = New Global.System.Data.DataColumn("Email_CC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_CC)
            Me.columnEmail_BCC = New Global.System.Data.DataColumn("Email_BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_BCC)
            Me.columnAcObjectID = New Global.System.Data.DataColumn("AcObjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcObjectID)
            Me.columnAcReportFormatID = New Global.System.Data.DataColumn("AcReportFormatID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcReportFormatID)
            Me.columnScheduleDateFrom = New Global.System.Data.DataColumn("ScheduleDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleDateFrom)
            Me.columnScheduleDateTo = New Global.System.Data.DataColumn("ScheduleDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleDateTo)
            Me.columnAcUserID = New Global.System.Data.DataColumn("AcUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserID)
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
            Me.columnAcCompanyEmailSettingDesc = New Global.System.Data.DataColumn("AcCompanyEmailSettingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyEmailSettingDesc)
            Me.columnCompanyEmailAddress = New Global.System.Data.DataColumn("CompanyEmailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyEmailAddress)
            Me.columnCompanyEmailName = New Global.System.Data.DataColumn("CompanyEmailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyEmailName)
            Me.columnAcCompanyEmailMessageDesc = New Global.System.Data.DataColumn("AcCompanyEmailMessageDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyEmailMessageDesc)
            Me.columnAcUserName = New Global.System.Data.DataColumn("AcUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserName)
            Me.columnAcUserGroupID = New Global.System.Data.DataColumn("AcUserGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserGroupID)
            Me.columnAcUserGroupDesc = New Global.System.Data.DataColumn("AcUserGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserGroupDesc)
            Me.columnReportTitle = New Global.System.Data.DataColumn("ReportTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportTitle)
            Me.columnReportExportFormat = New Global.System.Data.DataColumn("ReportExportFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportExportFormat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcEmailScheduleM", New Global.System.Data.DataColumn() {Me.columnAcEmailScheduleMID}, true))
            Me.columnAcEmailScheduleMID.AllowDBNull = false
            Me.columnAcEmailScheduleMID.Unique = true
            Me.columnAcEmailScheduleMID.Caption = "Email Schedule ID"
            Me.columnAcEmailScheduleMID.MaxLength = 20
            Me.columnAcEmailScheduleMDesc.AllowDBNull = false
            Me.columnAcEmailScheduleMDesc.Caption = "Description"
            Me.columnAcEmailScheduleMDesc.MaxLength = 100
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyEmailSettingID.AllowDBNull = false
            Me.columnAcCompanyEmailSettingID.Caption = "Sender Email Account ID"
            Me.columnAcCompanyEmailSettingID.MaxLength = 20
            Me.columnAcCompanyEmailMessageID.AllowDBNull = false
            Me.columnAcCompanyEmailMessageID.Caption = "Email Template ID"
            Me.columnAcCompanyEmailMessageID.MaxLength = 20
            Me.columnEmail_TO.Caption = "Email To (Additional)"
            Me.columnEmail_CC.Caption = "Email CC"
            Me.columnEmail_BCC.Caption = "Email BCC"
            Me.columnAcObjectID.AllowDBNull = false
            Me.columnAcObjectID.Caption = "Object ID"
            Me.columnAcObjectID.MaxLength = 50
            Me.columnAcReportFormatID.AllowDBNull = false
            Me.columnAcReportFormatID.Caption = "Report Format ID"
            Me.columnAcReportFormatID.MaxLength = 50
            Me.columnScheduleDateFrom.AllowDBNull = false
            Me.columnScheduleDateFrom.Caption = "Schedule Date From"
            Me.columnScheduleDateTo.AllowDBNull = false
            Me.columnScheduleDateTo.Caption = "Schedule Date To"
            Me.columnAcUserID.Caption = "User ID (Printed By)"
            Me.columnAcUserID.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcCompanyEmailSettingDesc.AllowDBNull = false
            Me.columnAcCompanyEmailSettingDesc.Caption = "Sender Email Account Description"
            Me.columnAcCompanyEmailSettingDesc.MaxLength = 100
            Me.columnCompanyEmailAddress.AllowDBNull = false
            Me.columnCompanyEmailAddress.Caption = "Company Email Address"
            Me.columnCompanyEmailAddress.MaxLength = 100
            Me.columnCompanyEmailName.AllowDBNull = false
            Me.columnCompanyEmailName.Caption = "Company Email Name"
            Me.columnCompanyEmailName.MaxLength = 100
            Me.columnAcCompanyEmailMessageDesc.AllowDBNull = false
            Me.columnAcCompanyEmailMessageDesc.Caption = "Email Template Description"
            Me.columnAcCompanyEmailMessageDesc.MaxLength = 100
            Me.columnAcUserName.AllowDBNull = false
            Me.columnAcUserName.Caption = "User Name (Printed By)"
            Me.columnAcUserName.MaxLength = 100
            Me.columnAcUserGroupID.Caption = "User Group ID (Printed By)"
            Me.columnAcUserGroupID.MaxLength = 20
            Me.columnAcUserGroupDesc.AllowDBNull = false
            Me.columnAcUserGroupDesc.Caption = "User Group Description (Printed By)"
            Me.columnAcUserGroupDesc.MaxLength = 100
            Me.columnReportTitle.Caption = "Report Title"
            Me.columnReportTitle.MaxLength = 100
            Me.columnReportExportFormat.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcEmailScheduleMRow() As AcEmailScheduleMRow
            Return CType(Me.NewRow,AcEmailScheduleMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcEmailScheduleMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcEmailScheduleMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcEmailScheduleMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleMRowChanged(Me, New AcEmailScheduleMRowChangeEvent(CType(e.Row,AcEmailScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcEmailScheduleMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleMRowChanging(Me, New AcEmailScheduleMRowChangeEvent(CType(e.Row,AcEmailScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcEmailScheduleMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleMRowDeleted(Me, New AcEmailScheduleMRowChangeEvent(CType(e.Row,AcEmailScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcEmailScheduleMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcEmailScheduleMRowDeleting(Me, New AcEmailScheduleMRowChangeEvent(CType(e.Row,AcEmailScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcEmailScheduleMRow(ByVal row As AcEmailScheduleMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

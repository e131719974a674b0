Option Strict Off
Option Explicit On

Partial Public Class ims24550AcWhatsAppScheduleMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcWhatsAppScheduleMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcWhatsAppScheduleMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcWhatsAppScheduleMRow
            Get
                Return CType(Me.Rows(index),AcWhatsAppScheduleMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcWhatsAppScheduleMRow(ByVal row As AcWhatsAppScheduleMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcWhatsAppScheduleMRow( _
                    ByVal AcWhatsAppScheduleMID As String,  _
                    ByVal AcWhatsAppScheduleMDesc As String,  _
                    ByVal IsActive As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcWhatsAppStoreID As String,  _
                    ByVal AcCompanyWhatsAppMessageID As String,  _
                    ByVal WhatsApp_CopyTo As String,  _
                    ByVal AcObjectID As String,  _
                    ByVal AcReportFormatID As String,  _
                    ByVal ScheduleDateFrom As Date,  _
                    ByVal ScheduleDateTo As Date,  _
                    ByVal AcUserID As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcWhatsAppStoreDesc As String,  _
                    ByVal AcCompanyWhatsAppMessageDesc As String,  _
                    ByVal AcUserName As String,  _
                    ByVal AcUserGroupID As String,  _
                    ByVal AcUserGroupDesc As String,  _
                    ByVal ReportTitle As String,  _
                    ByVal WhatsApp_To As String) As AcWhatsAppScheduleMRow
            Dim rowAcWhatsAppScheduleMRow As AcWhatsAppScheduleMRow = CType(Me.NewRow,AcWhatsAppScheduleMRow)
            Dim columnValuesArray() As Object = New Object() {AcWhatsAppScheduleMID, AcWhatsAppScheduleMDesc, IsActive, AcCompanyID, AcWhatsAppStoreID, AcCompanyWhatsAppMessageID, WhatsApp_CopyTo, AcObjectID, AcReportFormatID, ScheduleDateFrom, ScheduleDateTo, AcUserID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcWhatsAppStoreDesc, AcCompanyWhatsAppMessageDesc, AcUserName, AcUserGroupID, AcUserGroupDesc, ReportTitle, WhatsApp_To}
            rowAcWhatsAppScheduleMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcWhatsAppScheduleMRow)
            Return rowAcWhatsAppScheduleMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcWhatsAppScheduleMID(ByVal AcWhatsAppScheduleMID As String) As AcWhatsAppScheduleMRow
            Return CType(Me.Rows.Find(New Object() {AcWhatsAppScheduleMID}),AcWhatsAppScheduleMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcWhatsAppScheduleMDataTable = CType(MyBase.Clone,AcWhatsAppScheduleMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcWhatsAppScheduleMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcWhatsAppScheduleMID = MyBase.Columns("AcWhatsAppScheduleMID")
            Me.columnAcWhatsAppScheduleMDesc = MyBase.Columns("AcWhatsAppScheduleMDesc")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcWhatsAppStoreID = MyBase.Columns("AcWhatsAppStoreID")
            Me.columnAcCompanyWhatsAppMessageID = MyBase.Columns("AcCompanyWhatsAppMessageID")
            Me.columnWhatsApp_CopyTo = MyBase.Columns("WhatsApp_CopyTo")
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
            Me.columnAcWhatsAppStoreDesc = MyBase.Columns("AcWhatsAppStoreDesc")
            Me.columnAcCompanyWhatsAppMessageDesc = MyBase.Columns("AcCompanyWhatsAppMessageDesc")
            Me.columnAcUserName = MyBase.Columns("AcUserName")
            Me.columnAcUserGroupID = MyBase.Columns("AcUserGroupID")
            Me.columnAcUserGroupDesc = MyBase.Columns("AcUserGroupDesc")
            Me.columnReportTitle = MyBase.Columns("ReportTitle")
            Me.columnWhatsApp_To = MyBase.Columns("WhatsApp_To")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcWhatsAppScheduleMID = New Global.System.Data.DataColumn("AcWhatsAppScheduleMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppScheduleMID)
            Me.columnAcWhatsAppScheduleMDesc = New Global.System.Data.DataColumn("AcWhatsAppScheduleMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppScheduleMDesc)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcWhatsAppStoreID = New Global.System.Data.DataColumn("AcWhatsAppStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppStoreID)
            Me.columnAcCompanyWhatsAppMessageID = New Global.System.Data.DataColumn("AcCompanyWhatsAppMessageID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyWhatsAppMessageID)
            Me.columnWhatsApp_CopyTo = New Global.System.Data.DataColumn("WhatsApp_CopyTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsApp_CopyTo)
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
            Me.columnAcWhatsAppStoreDesc = New Global.System.Data.DataColumn("AcWhatsAppStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcWhatsAppStoreDesc)
            Me.columnAcCompanyWhatsAppMessageDesc = New Global.System.Data.DataColumn("AcCompanyWhatsAppMessageDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyWhatsAppMessageDesc)
            Me.columnAcUserName = New Global.System.Data.DataColumn("AcUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserName)
            Me.columnAcUserGroupID = New Global.System.Data.DataColumn("AcUserGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserGroupID)
            Me.columnAcUserGroupDesc = New Global.System.Data.DataColumn("AcUserGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcUserGroupDesc)
            Me.columnReportTitle = New Global.System.Data.DataColumn("ReportTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportTitle)
            Me.columnWhatsApp_To = New Global.System.Data.DataColumn("WhatsApp_To", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhatsApp_To)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcWhatsAppScheduleM", New Global.System.Data.DataColumn() {Me.columnAcWhatsAppScheduleMID}, true))
            Me.columnAcWhatsAppScheduleMID.AllowDBNull = false
            Me.columnAcWhatsAppScheduleMID.Unique = true
            Me.columnAcWhatsAppScheduleMID.Caption = "Whatsapp Schedule ID"
            Me.columnAcWhatsAppScheduleMID.MaxLength = 40
            Me.columnAcWhatsAppScheduleMDesc.AllowDBNull = false
            Me.columnAcWhatsAppScheduleMDesc.Caption = "Description"
            Me.columnAcWhatsAppScheduleMDesc.MaxLength = 100
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcWhatsAppStoreID.AllowDBNull = false
            Me.columnAcWhatsAppStoreID.Caption = "Whatsapp Store ID"
            Me.columnAcWhatsAppStoreID.MaxLength = 40
            Me.columnAcCompanyWhatsAppMessageID.AllowDBNull = false
            Me.columnAcCompanyWhatsAppMessageID.Caption = "Whatsapp Template ID"
            Me.columnAcCompanyWhatsAppMessageID.MaxLength = 40
            Me.columnWhatsApp_CopyTo.Caption = "Whatsapp Copy To"
            Me.columnWhatsApp_CopyTo.MaxLength = 200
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
            Me.columnAcUserID.AllowDBNull = false
            Me.columnAcUserID.Caption = "User ID (Printed By)"
            Me.columnAcUserID.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcWhatsAppStoreDesc.AllowDBNull = false
            Me.columnAcWhatsAppStoreDesc.Caption = "Whatsapp Stire Description"
            Me.columnAcWhatsAppStoreDesc.MaxLength = 150
            Me.columnAcCompanyWhatsAppMessageDesc.AllowDBNull = false
            Me.columnAcCompanyWhatsAppMessageDesc.Caption = "Whatsapp Template Description"
            Me.columnAcCompanyWhatsAppMessageDesc.MaxLength = 100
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
            Me.columnWhatsApp_To.AllowDBNull = false
            Me.columnWhatsApp_To.Caption = "WhatsApp To"
            Me.columnWhatsApp_To.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcWhatsAppScheduleMRow() As AcWhatsAppScheduleMRow
            Return CType(Me.NewRow,AcWhatsAppScheduleMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcWhatsAppScheduleMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcWhatsAppScheduleMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcWhatsAppScheduleMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcWhatsAppScheduleMRowChanged(Me, New AcWhatsAppScheduleMRowChangeEvent(CType(e.Row,AcWhatsAppScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcWhatsAppScheduleMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcWhatsAppScheduleMRowChanging(Me, New AcWhatsAppScheduleMRowChangeEvent(CType(e.Row,AcWhatsAppScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcWhatsAppScheduleMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcWhatsAppScheduleMRowDeleted(Me, New AcWhatsAppScheduleMRowChangeEvent(CType(e.Row,AcWhatsAppScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcWhatsAppScheduleMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcWhatsAppScheduleMRowDeleting(Me, New AcWhatsAppScheduleMRowChangeEvent(CType(e.Row,AcWhatsAppScheduleMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcWhatsAppScheduleMRow(ByVal row As AcWhatsAppScheduleMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

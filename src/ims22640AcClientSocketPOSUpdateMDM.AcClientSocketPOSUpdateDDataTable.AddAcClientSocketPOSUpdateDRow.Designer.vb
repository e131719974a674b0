Option Strict Off
Option Explicit On

Partial Public Class ims22640AcClientSocketPOSUpdateMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcClientSocketPOSUpdateDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcClientSocketPOSUpdateDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddAcClientSocketPOSUpdateDRow( _
                    ByVal AcClientSocketPOSUpdateDID As String,  _
                    ByVal AcClientSocketPOSUpdateMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcClientSocketID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal TerminalID As String,  _
                    ByVal ProcessStage As String,  _
                    ByVal ProcessLog As String,  _
                    ByVal IsRequestUpdate As String,  _
                    ByVal IsUpdateProcessInitiated As String,  _
                    ByVal IsReadyForUploadProductInfoBefore As String,  _
                    ByVal ProductName As String,  _
                    ByVal ProductVersionBefore As String,  _
                    ByVal ProductUpgradeDateBefore As Date,  _
                    ByVal ClientSocketVersionBefore As String,  _
                    ByVal ProductCoverExpiryDate As Date,  _
                    ByVal ProductSerialKey As String,  _
                    ByVal ProductCoverSerialKey As String,  _
                    ByVal IsUploadProductInfoBeforeComplete As String,  _
                    ByVal IsReadyForDownloadFile As String,  _
                    ByVal DownloadFileStartTime As Date,  _
                    ByVal DownloadFileEndTime As Date,  _
                    ByVal DownloadedFileName As String,  _
                    ByVal DownloadFileProcessLog As String,  _
                    ByVal IsDownloadFileComplete As String,  _
                    ByVal IsReadyForPOSToUpdate As String,  _
                    ByVal POSUpdateStartTime As Date,  _
                    ByVal POSUpdateEndTime As Date,  _
                    ByVal POSUpdateProcessLog As String,  _
                    ByVal IsPOSUpdateComplete As String,  _
                    ByVal IsReadyForUploadProductInfoAfter As String,  _
                    ByVal ProductVersionAfter As String,  _
                    ByVal ProductUpgradeDateAfter As Date,  _
                    ByVal IsUploadProductInfoAfterComplete As String,  _
                    ByVal IsClientSocketRequiredToUpdate As String,  _
                    ByVal IsReadyForDownloadClientSocketFile As String,  _
                    ByVal DownloadClientSocketFileStartTime As Date,  _
                    ByVal DownloadClientSocketFileEndTime As Date,  _
                    ByVal DownloadClientSocketFileName As String,  _
                    ByVal DownloadClientSocketFileProcessLog As String,  _
                    ByVal IsDownloadClientSocketFileComplete As String,  _
                    ByVal IsReadyForClientSocketToUpdate As String,  _
                    ByVal ClientSocketUpdateStartTime As Date,  _
                    ByVal ClientSocketUpdateEndTime As Date,  _
                    ByVal ClientSocketVersionAfter As String,  _
                    ByVal IsClientSocketUpdateComplete As String,  _
                    ByVal IsUpdateProcessComplete As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcClientSocketPOSUpdateDRow
            Dim rowAcClientSocketPOSUpdateDRow As AcClientSocketPOSUpdateDRow = CType(Me.NewRow,AcClientSocketPOSUpdateDRow)
            Dim columnValuesArray() As Object = New Object() {AcClientSocketPOSUpdateDID, AcClientSocketPOSUpdateMID, ItemNo, ItemDisplaySeq, AcClientSocketID, AcCompanyID, AcLocationID, TerminalID, ProcessStage, ProcessLog, IsRequestUpdate, IsUpdateProcessInitiated, IsReadyForUploadProductInfoBefore, ProductName, ProductVersionBefore, ProductUpgradeDateBefore, ClientSocketVersionBefore, ProductCoverExpiryDate, ProductSerialKey, ProductCoverSerialKey, IsUploadProductInfoBeforeComplete, IsReadyForDownloadFile, DownloadFileStartTime, DownloadFileEndTime, DownloadedFileName, DownloadFileProcessLog, IsDownloadFileComplete, IsReadyForPOSToUpdate, POSUpdateStartTime, POSUpdateEndTime, POSUpdateProcessLog, IsPOSUpdateComplete, IsReadyForUploadProductInfoAfter, ProductVersionAfter, ProductUpgradeDateAfter, IsUploadProductInfoAfterComplete, IsClientSocketRequiredToUpdate, IsReadyForDownloadClientSocketFile, DownloadClientSocketFileStartTime, DownloadClientSocketFileEndTime, DownloadClientSocketFileName, DownloadClientSocketFileProcessLog, IsDownloadClientSocketFileComplete, IsReadyForClientSocketToUpdate, ClientSocketUpdateStartTime, ClientSocketUpdateEndTime, ClientSocketVersionAfter, IsClientSocketUpdateComplete, IsUpdateProcessComplete, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            rowAcClientSocketPOSUpdateDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcClientSocketPOSUpdateDRow)
            Return rowAcClientSocketPOSUpdateDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByAcClientSocketPOSUpdateDID(ByVal AcClientSocketPOSUpdateDID As String) As AcClientSocketPOSUpdateDRow
            Return CType(Me.Rows.Find(New Object() {AcClientSocketPOSUpdateDID}),AcClientSocketPOSUpdateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcClientSocketPOSUpdateDDataTable = CType(MyBase.Clone,AcClientSocketPOSUpdateDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcClientSocketPOSUpdateDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcClientSocketPOSUpdateDID = MyBase.Columns("AcClientSocketPOSUpdateDID")
            Me.columnAcClientSocketPOSUpdateMID = MyBase.Columns("AcClientSocketPOSUpdateMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcClientSocketID = MyBase.Columns("AcClientSocketID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnTerminalID = MyBase.Columns("TerminalID")
            Me.columnProcessStage = MyBase.Columns("ProcessStage")
            Me.columnProcessLog = MyBase.Columns("ProcessLog")
            Me.columnIsRequestUpdate = MyBase.Columns("IsRequestUpdate")
            Me.columnIsUpdateProcessInitiated = MyBase.Columns("IsUpdateProcessInitiated")
            Me.columnIsReadyForUploadProductInfoBefore = MyBase.Columns("IsReadyForUploadProductInfoBefore")
            Me.columnProductName = MyBase.Columns("ProductName")
            Me.columnProductVersionBefore = MyBase.Columns("ProductVersionBefore")
            Me.columnProductUpgradeDateBefore = MyBase.Columns("ProductUpgradeDateBefore")
            Me.columnClientSocketVersionBefore = MyBase.Columns("ClientSocketVersionBefore")
            Me.columnProductCoverExpiryDate = MyBase.Columns("ProductCoverExpiryDate")
            Me.columnProductSerialKey = MyBase.Columns("ProductSerialKey")
            Me.columnProductCoverSerialKey = MyBase.Columns("ProductCoverSerialKey")
            Me.columnIsUploadProductInfoBeforeComplete = MyBase.Columns("IsUploadProductInfoBeforeComplete")
            Me.columnIsReadyForDownloadFile = MyBase.Columns("IsReadyForDownloadFile")
            Me.columnDownloadFileStartTime = MyBase.Columns("DownloadFileStartTime")
            Me.columnDownloadFileEndTime = MyBase.Columns("DownloadFileEndTime")
            Me.columnDownloadedFileName = MyBase.Columns("DownloadedFileName")
            Me.columnDownloadFileProcessLog = MyBase.Columns("DownloadFileProcessLog")
            Me.columnIsDownloadFileComplete = MyBase.Columns("IsDownloadFileComplete")
            Me.columnIsReadyForPOSToUpdate = MyBase.Columns("IsReadyForPOSToUpdate")
            Me.columnPOSUpdateStartTime = MyBase.Columns("POSUpdateStartTime")
            Me.columnPOSUpdateEndTime = MyBase.Columns("POSUpdateEndTime")
            Me.columnPOSUpdateProcessLog = MyBase.Columns("POSUpdateProcessLog")
            Me.columnIsPOSUpdateComplete = MyBase.Columns("IsPOSUpdateComplete")
            Me.columnIsReadyForUploadProductInfoAfter = MyBase.Columns("IsReadyForUploadProductInfoAfter")
            Me.columnProductVersionAfter = MyBase.Columns("ProductVersionAfter")
            Me.columnProductUpgradeDateAfter = MyBase.Columns("ProductUpgradeDateAfter")
            Me.columnIsUploadProductInfoAfterComplete = MyBase.Columns("IsUploadProductInfoAfterComplete")
            Me.columnIsClientSocketRequiredToUpdate = MyBase.Columns("IsClientSocketRequiredToUpdate")
            Me.columnIsReadyForDownloadClientSocketFile = MyBase.Columns("IsReadyForDownloadClientSocketFile")
            Me.columnDownloadClientSocketFileStartTime = MyBase.Columns("DownloadClientSocketFileStartTime")
            Me.columnDownloadClientSocketFileEndTime = MyBase.Columns("DownloadClientSocketFileEndTime")
            Me.columnDownloadClientSocketFileName = MyBase.Columns("DownloadClientSocketFileName")
            Me.columnDownloadClientSocketFileProcessLog = MyBase.Columns("DownloadClientSocketFileProcessLog")
            Me.columnIsDownloadClientSocketFileComplete = MyBase.Columns("IsDownloadClientSocketFileComplete")
            Me.columnIsReadyForClientSocketToUpdate = MyBase.Columns("IsReadyForClientSocketToUpdate")
            Me.columnClientSocketUpdateStartTime = MyBase.Columns("ClientSocketUpdateStartTime")
            Me.columnClientSocketUpdateEndTime = MyBase.Columns("ClientSocketUpdateEndTime")
            Me.columnClientSocketVersionAfter = MyBase.Columns("ClientSocketVersionAfter")
            Me.columnIsClientSocketUpdateComplete = MyBase.Columns("IsClientSocketUpdateComplete")
            Me.columnIsUpdateProcessComplete = MyBase.Columns("IsUpdateProcessComplete")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcClientSocketPOSUpdateDID = New Global.System.Data.DataColumn("AcClientSocketPOSUpdateDID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketPOSUpdateDID)
            Me.columnAcClientSocketPOSUpdateMID = New Global.System.Data.DataColumn("AcClientSocketPOSUpdateMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketPOSUpdateMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcClientSocketID = New Global.System.Data.DataColumn("AcClientSocketID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcClientSocketID)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnTerminalID = New Global.System.Data.DataColumn("TerminalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalID)
            Me.columnProcessStage = New Global.System.Data.DataColumn("ProcessStage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessStage)
            Me.columnProcessLog = New Global.System.Data.DataColumn("ProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessLog)
            Me.columnIsRequestUpdate = New Global.System.Data.DataColumn("IsRequestUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRequestUpdate)
            Me.columnIsUpdateProcessInitiated = New Global.System.Data.DataColumn("IsUpdateProcessInitiated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateProcessInitiated)
            Me.columnIsReadyForUploadProductInfoBefore = New Global.System.Data.DataColumn("IsReadyForUploadProductInfoBefore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReadyForUploadProductInfoBefore)
            Me.columnProductName = New Global.System.Data.DataColumn("ProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductName)
            Me.columnProductVersionBefore = New Global.System.Data.DataColumn("ProductVersionBefore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductVersionBefore)
            Me.columnProductUpgradeDateBefore = New Global.System.Data.DataColumn("ProductUpgradeDateBefore", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductUpgradeDateBefore)
            Me.columnClientSocketVersionBefore = New Global.System.Data.DataColumn("ClientSocketVersionBefore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSocketVersionBefore)
            Me.columnProductCoverExpiryDate = New Global.System.Data.DataColumn("ProductCoverExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCoverExpiryDate)
            Me.columnProductSerialKey = New Global.System.Data.DataColumn("ProductSerialKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductSerialKey)
            Me.columnProductCoverSerialKey = New Global.System.Data.DataColumn("ProductCoverSerialKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCoverSerialKey)
            Me.columnIsUploadProductInfoBeforeComplete = New Global.System.Data.DataColumn("IsUploadProductInfoBeforeComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUploadProductInfoBeforeComplete)
            Me.columnIsReadyForDownloadFile = New Global.System.Data.DataColumn("IsReadyForDownloadFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReadyForDownloadFile)
            Me.columnDownloadFileStartTime = New Global.System.Data.DataColumn("DownloadFileStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadFileStartTime)
            Me.columnDownloadFileEndTime = New Global.System.Data.DataColumn("DownloadFileEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadFileEndTime)
            Me.columnDownloadedFileName = New Global.System.Data.DataColumn("DownloadedFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadedFileName)
            Me.columnDownloadFileProcessLog = New Global.System.Data.DataColumn("DownloadFileProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadFileProcessLog)
            Me.columnIsDownloadFileComplete = New Global.System.Data.DataColumn("IsDownloadFileComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDownloadFileComplete)
            Me.columnIsReadyForPOSToUpdate = New Global.System.Data.DataColumn("IsReadyForPOSToUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReadyForPOSToUpdate)
            Me.columnPOSUpdateStartTime = New Global.System.Data.DataColumn("POSUpdateStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSUpdateStartTime)
            Me.columnPOSUpdateEndTime = New Global.System.Data.DataColumn("POSUpdateEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSUpdateEndTime)
            Me.columnPOSUpdateProcessLog = New Global.System.Data.DataColumn("POSUpdateProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSUpdateProcessLog)
            Me.columnIsPOSUpdateComplete = New Global.System.Data.DataColumn("IsPOSUpdateComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPOSUpdateComplete)
            Me.columnIsReadyForUploadProductInfoAfter = New Global.System.Data.DataColumn("IsReadyForUploadProductInfoAfter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReadyForUploadProductInfoAfter)
            Me.columnProductVersionAfter = New Global.System.Data.DataColumn("ProductVersionAfter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductVersionAfter)
            Me.columnProductUpgradeDateAfter = New Global.System.Data.DataColumn("ProductUpgradeDateAfter", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductUpgradeDateAfter)
            Me.columnIsUploadProductInfoAfterComplete = New Global.System.Data.DataColumn("IsUploadProductInfoAfterComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUploadProductInfoAfterComplete)
            Me.columnIsClientSocketRequiredToUpdate = New Global.System.Data.DataColumn("IsClientSocketRequiredToUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsClientSocketRequiredToUpdate)
            Me.columnIsReadyForDownloadClientSocketFile = New Global.System.Data.DataColumn("IsReadyForDownloadClientSocketFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReadyForDownloadClientSocketFile)
            Me.columnDownloadClientSocketFileStartTime = New Global.System.Data.DataColumn("DownloadClientSocketFileStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadClientSocketFileStartTime)
            Me.columnDownloadClientSocketFileEndTime = New Global.System.Data.DataColumn("DownloadClientSocketFileEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadClientSocketFileEndTime)
            Me.columnDownloadClientSocketFileName = New Global.System.Data.DataColumn("DownloadClientSocketFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadClientSocketFileName)
            Me.columnDownloadClientSocketFileProcessLog = New Global.System.Data.DataColumn("DownloadClientSocketFileProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDownloadClientSocketFileProcessLog)
            Me.columnIsDownloadClientSocketFileComplete = New Global.System.Data.DataColumn("IsDownloadClientSocketFileComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDownloadClientSocketFileComplete)
            Me.columnIsReadyForClientSocketToUpdate = New Global.System.Data.DataColumn("IsReadyForClientSocketToUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReadyForClientSocketToUpdate)
            Me.columnClientSocketUpdateStartTime = New Global.System.Data.DataColumn("ClientSocketUpdateStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSocketUpdateStartTime)
            Me.columnClientSocketUpdateEndTime = New Global.System.Data.DataColumn("ClientSocketUpdateEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSocketUpdateEndTime)
            Me.columnClientSocketVersionAfter = New Global.System.Data.DataColumn("ClientSocketVersionAfter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSocketVersionAfter)
            Me.columnIsClientSocketUpdateComplete = New Global.System.Data.DataColumn("IsClientSocketUpdateComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsClientSocketUpdateComplete)
            Me.columnIsUpdateProcessComplete = New Global.System.Data.DataColumn("IsUpdateProcessComplete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsUpdateProcessComplete)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcClientSocketPOSUpdateD", New Global.System.Data.DataColumn() {Me.columnAcClientSocketPOSUpdateDID}, true))
            Me.columnAcClientSocketPOSUpdateDID.AllowDBNull = false
            Me.columnAcClientSocketPOSUpdateDID.Unique = true
            Me.columnAcClientSocketPOSUpdateDID.Caption = "Record ID"
            Me.columnAcClientSocketPOSUpdateDID.MaxLength = 40
            Me.columnAcClientSocketPOSUpdateMID.AllowDBNull = false
            Me.columnAcClientSocketPOSUpdateMID.Caption = "POS Update ID"
            Me.columnAcClientSocketPOSUpdateMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item No"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Item Display Seq"
            Me.columnAcClientSocketID.AllowDBNull = false
            Me.columnAcClientSocketID.Caption = "Client Socket ID"
            Me.columnAcClientSocketID.MaxLength = 40
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnTerminalID.AllowDBNull = false
            Me.columnTerminalID.Caption = "Terminal ID"
            Me.columnTerminalID.MaxLength = 20
            Me.columnProcessStage.Caption = "Process Stage"
            Me.columnProcessStage.MaxLength = 20
            Me.columnProcessLog.Caption = "Process Log"
            Me.columnIsRequestUpdate.AllowDBNull = false
            Me.columnIsRequestUpdate.Caption = "Is Request Update"
            Me.columnIsRequestUpdate.MaxLength = 1
            Me.columnIsUpdateProcessInitiated.AllowDBNull = false
            Me.columnIsUpdateProcessInitiated.Caption = "Is Update Process Initiated"
            Me.columnIsUpdateProcessInitiated.MaxLength = 1
            Me.columnIsReadyForUploadProductInfoBefore.AllowDBNull = false
            Me.columnIsReadyForUploadProductInfoBefore.Caption = "Is Ready For Upload Product Info Before"
            Me.columnIsReadyForUploadProductInfoBefore.MaxLength = 1
            Me.columnProductName.Caption = "Product Name"
            Me.columnProductName.MaxLength = 20
            Me.columnProductVersionBefore.Caption = "Product Version (Before Update)"
            Me.columnProductVersionBefore.MaxLength = 40
            Me.columnProductUpgradeDateBefore.Caption = "Product Upgrade Date (Before Update)"
            Me.columnClientSocketVersionBefore.Caption = "Client Socket Version (Before Update)"
            Me.columnClientSocketVersionBefore.MaxLength = 40
            Me.columnProductCoverExpiryDate.Caption = "Product Cover Expiry Date"
            Me.columnProductSerialKey.Caption = "Product Serial Key"
            Me.columnProductSerialKey.MaxLength = 40
            Me.columnProductCoverSerialKey.Caption = "Product Cover Serial Key"
            Me.columnProductCoverSerialKey.MaxLength = 40
            Me.columnIsUploadProductInfoBeforeComplete.AllowDBNull = false
            Me.columnIsUploadProductInfoBeforeComplete.Caption = "Is Upload Product Info Before Complete"
            Me.columnIsUploadProductInfoBeforeComplete.MaxLength = 1
            Me.columnIsReadyForDownloadFile.AllowDBNull = false
            Me.columnIsReadyForDownloadFile.Caption = "Is Ready For Download File"
            Me.columnIsReadyForDownloadFile.MaxLength = 1
            Me.columnDownloadFileStartTime.Caption = "Download File Start Time"
            Me.columnDownloadFileEndTime.Caption = "Download File End Time"
            Me.columnDownloadedFileName.Caption = "Downloaded File Name"
            Me.columnDownloadedFileName.MaxLength = 500
            Me.columnDownloadFileProcessLog.Caption = "Download File Process Log"
            Me.columnIsDownloadFileComplete.AllowDBNull = false
            Me.columnIsDownloadFileComplete.Caption = "Is Download File Complete"
            Me.columnIsDownloadFileComplete.MaxLength = 1
            Me.columnIsReadyForPOSToUpdate.AllowDBNull = false
            Me.columnIsReadyForPOSToUpdate.Caption = "Is Ready For POS To Update"
            Me.columnIsReadyForPOSToUpdate.MaxLength = 1
            Me.columnPOSUpdateStartTime.Caption = "POS Update Start Time"
            Me.columnPOSUpdateEndTime.Caption = "POS Update End Time"
            Me.columnPOSUpdateProcessLog.Caption = "POS Update Process Log"
            Me.columnIsPOSUpdateComplete.AllowDBNull = false
            Me.columnIsPOSUpdateComplete.Caption = "Is POS Update Complete"
            Me.columnIsPOSUpdateComplete.MaxLength = 1
            Me.columnIsReadyForUploadProductInfoAfter.AllowDBNull = false
            Me.columnIsReadyForUploadProductInfoAfter.Caption = "Is Ready For Upload Product Info After"
            Me.columnIsReadyForUploadProductInfoAfter.MaxLength = 1
            Me.columnProductVersionAfter.Caption = "Product Version (After Update)"
            Me.columnProductVersionAfter.MaxLength = 40
            Me.columnProductUpgradeDateAfter.Caption = "Product Upgrade Date (After Update)"
            Me.columnIsUploadProductInfoAfterComplete.AllowDBNull = false
            Me.columnIsUploadProductInfoAfterComplete.Caption = "Is Upload Product Info After Complete"
            Me.columnIsUploadProductInfoAfterComplete.MaxLength = 1
            Me.columnIsClientSocketRequiredToUpdate.AllowDBNull = false
            Me.columnIsClientSocketRequiredToUpdate.Caption = "Is Client Socket Required To Update"
            Me.columnIsClientSocketRequiredToUpdate.MaxLength = 1
            Me.columnIsReadyForDownloadClientSocketFile.AllowDBNull = false
            Me.columnIsReadyForDownloadClientSocketFile.Caption = "Is Ready For Download Client Socket File"
            Me.columnIsReadyForDownloadClientSocketFile.MaxLength = 1
            Me.columnDownloadClientSocketFileStartTime.Caption = "Download Client Socket File Start Time"
            Me.columnDownloadClientSocketFileEndTime.Caption = "Download Client Socket File End Time"
            Me.columnDownloadClientSocketFileName.Caption = "Download Client Socket File Name"
            Me.columnDownloadClientSocketFileName.MaxLength = 500
            Me.columnDownloadClientSocketFileProcessLog.Caption = "Download Client Socket File Process Log"
            Me.columnIsDownloadClientSocketFileComplete.AllowDBNull = false
            Me.columnIsDownloadClientSocketFileComplete.Caption = "Is Download Client Socket File Complete"
            Me.columnIsDownloadClientSocketFileComplete.MaxLength = 1
            Me.columnIsReadyForClientSocketToUpdate.AllowDBNull = false
            Me.columnIsReadyForClientSocketToUpdate.Caption = "Is Ready For Client Socket To Update"
            Me.columnIsReadyForClientSocketToUpdate.MaxLength = 1
            Me.columnClientSocketUpdateStartTime.Caption = "Client Socket Update Start Time"
            Me.columnClientSocketUpdateEndTime.Caption = "Client Socket Update End Time"
            Me.columnClientSocketVersionAfter.Caption = "Client Socket Version (After Update)"
            Me.columnClientSocketVersionAfter.MaxLength = 40
            Me.columnIsClientSocketUpdateComplete.AllowDBNull = false
            Me.columnIsClientSocketUpdateComplete.Caption = "Is Client Socket Update Complete"
            Me.columnIsClientSocketUpdateComplete.MaxLength = 1
            Me.columnIsUpdateProcessComplete.AllowDBNull = false
            Me.columnIsUpdateProcessComplete.Caption = "Is Update Process Complete"
            Me.columnIsUpdateProcessComplete.MaxLength = 1
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewAcClientSocketPOSUpdateDRow() As AcClientSocketPOSUpdateDRow
            Return CType(Me.NewRow,AcClientSocketPOSUpdateDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcClientSocketPOSUpdateDRow(builder)
        End Function
        
    End Class
    
End Class

Partial Public Class ims24360AcStockTransitReqMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockTransitReqMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockTransitReqMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockTransitReqMRow(ByVal AcStockTransitReqMID As String, ByVal AcLocationIDFrom As String, ByVal AcLocationIDTo As String, ByVal AcLocationIDTransit As String, ByVal DocumentDate As Date, ByVal DocumentTotalCost As Decimal, ByVal DocumentTotalPrice As Decimal, ByVal RefDocumentNo As String, ByVal DocumentRemark As String, ByVal ExtraRemark1 As String, ByVal ExtraRemark2 As String, ByVal ExtraRemark3 As String, ByVal ExtraRemark4 As String, ByVal DocumentNote As String, ByVal IsCancel As String, ByVal ShipFromAddress1 As String, ByVal ShipFromAddress2 As String, ByVal ShipFromAddress3 As String, ByVal ShipFromAddress4 As String, ByVal ShipFromPhone1 As String, ByVal ShipFromPhone2 As String, ByVal ShipFromFax As String, ByVal ShipFromContact1 As String, ByVal ShipFromContact2 As String, ByVal ShipFromAttention As String, ByVal ShipToAddress1 As String, ByVal ShipToAddress2 As String, ByVal ShipToAddress3 As String, ByVal ShipToAddress4 As String, ByVal ShipToPhone1 As String, ByVal ShipToPhone2 As String, ByVal ShipToFax As String, ByVal ShipToContact1 As String, ByVal ShipToContact2 As String, ByVal ShipToAttention As String, ByVal AcVehicleID As String, ByVal AcDriverID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcLocationFromDesc As String, ByVal AcLocationToDesc As String, ByVal AcLocationTransitDesc As String, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal AcVehicleDesc As String, ByVal AcDriverDesc As String, ByVal IsOutstanding As String, ByVal AcShippingMethodID As String, ByVal AcShippingMethodDesc As String, ByVal AcStockDepartmentID As String) As AcStockTransitReqMRow
            Dim rowAcStockTransitReqMRow As AcStockTransitReqMRow = CType(Me.NewRow,AcStockTransitReqMRow)
            Dim columnValuesArray() As Object = New Object() {AcStockTransitReqMID, AcLocationIDFrom, AcLocationIDTo, AcLocationIDTransit, DocumentDate, DocumentTotalCost, DocumentTotalPrice, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ShipFromAddress1, ShipFromAddress2, ShipFromAddress3, ShipFromAddress4, ShipFromPhone1, ShipFromPhone2, ShipFromFax, ShipFromContact1, ShipFromContact2, ShipFromAttention, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, AcVehicleID, AcDriverID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationFromDesc, AcLocationToDesc, AcLocationTransitDesc, AcCompanyID, AcCompanyName, AcVehicleDesc, AcDriverDesc, IsOutstanding, AcShippingMethodID, AcShippingMethodDesc, AcStockDepartmentID}
            rowAcStockTransitReqMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockTransitReqMRow)
            Return rowAcStockTransitReqMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockTransitReqMID(ByVal AcStockTransitReqMID As String) As AcStockTransitReqMRow
            Return CType(Me.Rows.Find(New Object() {AcStockTransitReqMID}),AcStockTransitReqMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockTransitReqMDataTable = CType(MyBase.Clone,AcStockTransitReqMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockTransitReqMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockTransitReqMID = MyBase.Columns("AcStockTransitReqMID")
            Me.columnAcLocationIDFrom = MyBase.Columns("AcLocationIDFrom")
            Me.columnAcLocationIDTo = MyBase.Columns("AcLocationIDTo")
            Me.columnAcLocationIDTransit = MyBase.Columns("AcLocationIDTransit")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentTotalCost = MyBase.Columns("DocumentTotalCost")
            Me.columnDocumentTotalPrice = MyBase.Columns("DocumentTotalPrice")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnShipFromAddress1 = MyBase.Columns("ShipFromAddress1")
            Me.columnShipFromAddress2 = MyBase.Columns("ShipFromAddress2")
            Me.columnShipFromAddress3 = MyBase.Columns("ShipFromAddress3")
            Me.columnShipFromAddress4 = MyBase.Columns("ShipFromAddress4")
            Me.columnShipFromPhone1 = MyBase.Columns("ShipFromPhone1")
            Me.columnShipFromPhone2 = MyBase.Columns("ShipFromPhone2")
            Me.columnShipFromFax = MyBase.Columns("ShipFromFax")
            Me.columnShipFromContact1 = MyBase.Columns("ShipFromContact1")
            Me.columnShipFromContact2 = MyBase.Columns("ShipFromContact2")
            Me.columnShipFromAttention = MyBase.Columns("ShipFromAttention")
            Me.columnShipToAddress1 = MyBase.Columns("ShipToAddress1")
            Me.columnShipToAddress2 = MyBase.Columns("ShipToAddress2")
            Me.columnShipToAddress3 = MyBase.Columns("ShipToAddress3")
            Me.columnShipToAddress4 = MyBase.Columns("ShipToAddress4")
            Me.columnShipToPhone1 = MyBase.Columns("ShipToPhone1")
            Me.columnShipToPhone2 = MyBase.Columns("ShipToPhone2")
            Me.columnShipToFax = MyBase.Columns("ShipToFax")
            Me.columnShipToContact1 = MyBase.Columns("ShipToContact1")
            Me.columnShipToContact2 = MyBase.Columns("ShipToContact2")
            Me.columnShipToAttention = MyBase.Columns("ShipToAttention")
            Me.columnAcVehicleID = MyBase.Columns("AcVehicleID")
            Me.columnAcDriverID = MyBase.Columns("AcDriverID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationFromDesc = MyBase.Columns("AcLocationFromDesc")
            Me.columnAcLocationToDesc = MyBase.Columns("AcLocationToDesc")
            Me.columnAcLocationTransitDesc = MyBase.Columns("AcLocationTransitDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcVehicleDesc = MyBase.Columns("AcVehicleDesc")
            Me.columnAcDriverDesc = MyBase.Columns("AcDriverDesc")
            Me.columnIsOutstanding = MyBase.Columns("IsOutstanding")
            Me.columnAcShippingMethodID = MyBase.Columns("AcShippingMethodID")
            Me.columnAcShippingMethodDesc = MyBase.Columns("AcShippingMethodDesc")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockTransitReqMID = New Global.System.Data.DataColumn("AcStockTransitReqMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockTransitReqMID)
            Me.columnAcLocationIDFrom = New Global.System.Data.DataColumn("AcLocationIDFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationIDFrom)
            Me.columnAcLocationIDTo = New Global.System.Data.DataColumn("AcLocationIDTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationIDTo)
            Me.columnAcLocationIDTransit = New Global.System.Data.DataColumn("AcLocationIDTransit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationIDTransit)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentTotalCost = New Global.System.Data.DataColumn("DocumentTotalCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalCost)
            Me.columnDocumentTotalPrice = New Global.System.Data.DataColumn("DocumentTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalPrice)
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
            Me.columnShipFromAddress1 = New Global.System.Data.DataColumn("ShipFromAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromAddress1)
            Me.columnShipFromAddress2 = New Global.System.Data.DataColumn("ShipFromAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromAddress2)
            Me.columnShipFromAddress3 = New Global.System.Data.DataColumn("ShipFromAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromAddress3)
            Me.columnShipFromAddress4 = New Global.System.Data.DataColumn("ShipFromAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromAddress4)
            Me.columnShipFromPhone1 = New Global.System.Data.DataColumn("ShipFromPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromPhone1)
            Me.columnShipFromPhone2 = New Global.System.Data.DataColumn("ShipFromPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromPhone2)
            Me.columnShipFromFax = New Global.System.Data.DataColumn("ShipFromFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromFax)
            Me.columnShipFromContact1 = New Global.System.Data.DataColumn("ShipFromContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromContact1)
            Me.columnShipFromContact2 = New Global.System.Data.DataColumn("ShipFromContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromContact2)
            Me.columnShipFromAttention = New Global.System.Data.DataColumn("ShipFromAttention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipFromAttention)
            Me.columnShipToAddress1 = New Global.System.Data.DataColumn("ShipToAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress1)
            Me.columnShipToAddress2 = New Global.System.Data.DataColumn("ShipToAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress2)
            Me.columnShipToAddress3 = New Global.System.Data.DataColumn("ShipToAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress3)
            Me.columnShipToAddress4 = New Global.System.Data.DataColumn("ShipToAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress4)
            Me.columnShipToPhone1 = New Global.System.Data.DataColumn("ShipToPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone1)
            Me.columnShipToPhone2 = New Global.System.Data.DataColumn("ShipToPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone2)
            Me.columnShipToFax = New Global.System.Data.DataColumn("ShipToFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToFax)
            Me.columnShipToContact1 = New Global.System.Data.DataColumn("ShipToContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToContact1)
            Me.columnShipToContact2 = New Global.System.Data.DataColumn("ShipToContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToContact2)
            Me.columnShipToAttention = New Global.System.Data.DataColumn("ShipToAttention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAttention)
            Me.columnAcVehicleID = New Global.System.Data.DataColumn("AcVehicleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcVehicleID)
            Me.columnAcDriverID = New Global.System.Data.DataColumn("AcDriverID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDriverID)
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
            Me.columnAcLocationFromDesc = New Global.System.Data.DataColumn("AcLocationFromDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationFromDesc)
            Me.columnAcLocationToDesc = New Global.System.Data.DataColumn("AcLocationToDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationToDesc)
            Me.columnAcLocationTransitDesc = New Global.System.Data.DataColumn("AcLocationTransitDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationTransitDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnAcVehicleDesc = New Global.System.Data.DataColumn("AcVehicleDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcVehicleDesc)
            Me.columnAcDriverDesc = New Global.System.Data.DataColumn("AcDriverDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcDriverDesc)
            Me.columnIsOutstanding = New Global.System.Data.DataColumn("IsOutstanding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOutstanding)
            Me.columnAcShippingMethodID = New Global.System.Data.DataColumn("AcShippingMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShippingMethodID)
            Me.columnAcShippingMethodDesc = New Global.System.Data.DataColumn("AcShippingMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShippingMethodDesc)
            Me.columnAcStockDepartmentID = New Global.System.Data.DataColumn("AcStockDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockTransitM", New Global.System.Data.DataColumn() {Me.columnAcStockTransitReqMID}, true))
            Me.columnAcStockTransitReqMID.AllowDBNull = false
            Me.columnAcStockTransitReqMID.Unique = true
            Me.columnAcStockTransitReqMID.Caption = "Document Number"
            Me.columnAcStockTransitReqMID.MaxLength = 20
            Me.columnAcLocationIDFrom.AllowDBNull = false
            Me.columnAcLocationIDFrom.Caption = "Location ID From"
            Me.columnAcLocationIDFrom.MaxLength = 20
            Me.columnAcLocationIDTo.Caption = "Location ID To"
            Me.columnAcLocationIDTo.MaxLength = 20
            Me.columnAcLocationIDTransit.Caption = "Location ID Transit"
            Me.columnAcLocationIDTransit.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnDocumentTotalCost.AllowDBNull = false
            Me.columnDocumentTotalCost.Caption = "Total Cost"
            Me.columnDocumentTotalPrice.AllowDBNull = false
            Me.columnDocumentTotalPrice.Caption = "Total Price"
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
            Me.columnShipFromAddress1.Caption = "Ship From Address 1"
            Me.columnShipFromAddress1.MaxLength = 100
            Me.columnShipFromAddress2.Caption = "Ship From Address 2"
            Me.columnShipFromAddress2.MaxLength = 100
            Me.columnShipFromAddress3.Caption = "Ship From Address 3"
            Me.columnShipFromAddress3.MaxLength = 100
            Me.columnShipFromAddress4.Caption = "Ship From Address 4"
            Me.columnShipFromAddress4.MaxLength = 100
            Me.columnShipFromPhone1.Caption = "Ship From Phone 1"
            Me.columnShipFromPhone1.MaxLength = 100
            Me.columnShipFromPhone2.Caption = "Ship From Phone 2"
            Me.columnShipFromPhone2.MaxLength = 100
            Me.columnShipFromFax.Caption = "Ship From Fax"
            Me.columnShipFromFax.MaxLength = 100
            Me.columnShipFromContact1.Caption = "Ship From Contact 1"
            Me.columnShipFromContact1.MaxLength = 100
            Me.columnShipFromContact2.Caption = "Ship From Contact 2"
            Me.columnShipFromContact2.MaxLength = 100
            Me.columnShipFromAttention.Caption = "Ship From Attention"
            Me.columnShipFromAttention.MaxLength = 100
            Me.columnShipToAddress1.Caption = "Ship To Address 1"
            Me.columnShipToAddress1.MaxLength = 100
            Me.columnShipToAddress2.Caption = "Ship To Address 2"
            Me.columnShipToAddress2.MaxLength = 100
            Me.columnShipToAddress3.Caption = "Ship To Address 3"
            Me.columnShipToAddress3.MaxLength = 100
            Me.columnShipToAddress4.Caption = "Ship To Address 4"
            Me.columnShipToAddress4.MaxLength = 100
            Me.columnShipToPhone1.Caption = "Ship To Phone 1"
            Me.columnShipToPhone1.MaxLength = 100
            Me.columnShipToPhone2.Caption = "Ship To Phone 2"
            Me.columnShipToPhone2.MaxLength = 100
            Me.columnShipToFax.Caption = "Ship To Fax"
            Me.columnShipToFax.MaxLength = 100
            Me.columnShipToContact1.Caption = "Ship To Contact 1"
            Me.columnShipToContact1.MaxLength = 100
            Me.columnShipToContact2.Caption = "Ship To Contact 2"
            Me.columnShipToContact2.MaxLength = 100
            Me.columnShipToAttention.Caption = "Ship To Attention"
            Me.columnShipToAttention.MaxLength = 100
            Me.columnAcVehicleID.AllowDBNull = false
            Me.columnAcVehicleID.Caption = "Vehicle ID"
            Me.columnAcVehicleID.MaxLength = 20
            Me.columnAcDriverID.AllowDBNull = false
            Me.columnAcDriverID.Caption = "Driver ID"
            Me.columnAcDriverID.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationFromDesc.AllowDBNull = false
            Me.columnAcLocationFromDesc.Caption = "Location From Description"
            Me.columnAcLocationFromDesc.MaxLength = 100
            Me.columnAcLocationToDesc.Caption = "Location To Description"
            Me.columnAcLocationToDesc.MaxLength = 100
            Me.columnAcLocationTransitDesc.AllowDBNull = false
            Me.columnAcLocationTransitDesc.Caption = "Location Transit Description"
            Me.columnAcLocationTransitDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            Me.columnAcVehicleDesc.AllowDBNull = false
            Me.columnAcVehicleDesc.Caption = "Vehicle Description"
            Me.columnAcVehicleDesc.MaxLength = 100
            Me.columnAcDriverDesc.AllowDBNull = false
            Me.columnAcDriverDesc.Caption = "Driver Description"
            Me.columnAcDriverDesc.MaxLength = 100
            Me.columnIsOutstanding.AllowDBNull = false
            Me.columnIsOutstanding.Caption = "Is Outstanding"
            Me.columnIsOutstanding.MaxLength = 1
            Me.columnAcShippingMethodID.Caption = "Shipping Method ID"
            Me.columnAcShippingMethodID.MaxLength = 20
            Me.columnAcShippingMethodDesc.Caption = "Shipping Method Description"
            Me.columnAcShippingMethodDesc.MaxLength = 100
            Me.columnAcStockDepartmentID.AllowDBNull = false
            Me.columnAcStockDepartmentID.Caption = "Stock Department ID"
            Me.columnAcStockDepartmentID.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockTransitReqMRow() As AcStockTransitReqMRow
            Return CType(Me.NewRow,AcStockTransitReqMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockTransitReqMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockTransitReqMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcStockTransitReqMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcStockTransitReqMRowChanged(Me, New AcStockTransitReqMRowChangeEvent(CType(e.Row,AcStockTransitReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockTransitReqMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockTransitReqMRowChanging(Me, New AcStockTransitReqMRowChangeEvent(CType(e.Row,AcStockTransitReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockTransitReqMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockTransitReqMRowDeleted(Me, New AcStockTransitReqMRowChangeEvent(CType(e.Row,AcStockTransitReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockTransitReqMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockTransitReqMRowDeleting(Me, New AcStockTransitReqMRowChangeEvent(CType(e.Row,AcStockTransitReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockTransitReqMRow(ByVal row As AcStockTransitReqMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

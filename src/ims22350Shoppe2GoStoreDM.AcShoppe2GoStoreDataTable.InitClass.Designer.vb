Option Strict Off
Option Explicit On

Partial Public Class ims22350Shoppe2GoStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShoppe2GoStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShoppe2GoStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShoppe2GoStoreID = New Global.System.Data.DataColumn("AcShoppe2GoStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoStoreID)
            Me.columnAcShoppe2GoStoreDesc = New Global.System.Data.DataColumn("AcShoppe2GoStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShoppe2GoStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnShoppe2GoLicenseID = New Global.System.Data.DataColumn("Shoppe2GoLicenseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoLicenseID)
            Me.columnShoppe2GoIdentity = New Global.System.Data.DataColumn("Shoppe2GoIdentity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoIdentity)
            Me.columnShoppe2GoUserID = New Global.System.Data.DataColumn("Shoppe2GoUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoUserID)
            Me.columnShoppe2GoPassword = New Global.System.Data.DataColumn("Shoppe2GoPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoPassword)
            Me.columnShopName = New Global.System.Data.DataColumn("ShopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopName)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyRegNumber = New Global.System.Data.DataColumn("CompanyRegNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyRegNumber)
            Me.columnShoppe2GoHostName = New Global.System.Data.DataColumn("Shoppe2GoHostName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoHostName)
            Me.columnShoppe2GoAPIUrl = New Global.System.Data.DataColumn("Shoppe2GoAPIUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoppe2GoAPIUrl)
            Me.columnShopLogo = New Global.System.Data.DataColumn("ShopLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopLogo)
            Me.columnShopGSTNumber = New Global.System.Data.DataColumn("ShopGSTNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopGSTNumber)
            Me.columnShopAddress1 = New Global.System.Data.DataColumn("ShopAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopAddress1)
            Me.columnShopAddress2 = New Global.System.Data.DataColumn("ShopAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopAddress2)
            Me.columnShopCity = New Global.System.Data.DataColumn("ShopCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopCity)
            Me.columnShopPostCode = New Global.System.Data.DataColumn("ShopPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopPostCode)
            Me.columnShopState = New Global.System.Data.DataColumn("ShopState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopState)
            Me.columnShopCountry = New Global.System.Data.DataColumn("ShopCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopCountry)
            Me.columnShopPhoneNumber = New Global.System.Data.DataColumn("ShopPhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopPhoneNumber)
            Me.columnShopFaxNumber = New Global.System.Data.DataColumn("ShopFaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopFaxNumber)
            Me.columnShopContactName = New Global.System.Data.DataColumn("ShopContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopContactName)
            Me.columnShopMobileNumber = New Global.System.Data.DataColumn("ShopMobileNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopMobileNumber)
            Me.columnShopEmail = New Global.System.Data.DataColumn("ShopEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopEmail)
            Me.columnShopLongitude = New Global.System.Data.DataColumn("ShopLongitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopLongitude)
            Me.columnShopLatitude = New Global.System.Data.DataColumn("ShopLatitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopLatitude)
            Me.columnShopPosURL = New Global.System.Data.DataColumn("ShopPosURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopPosURL)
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
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnShopBrandType = New Global.System.Data.DataColumn("ShopBrandType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopBrandType)
            Me.columnShopKeyword = New Global.System.Data.DataColumn("ShopKeyword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopKeyword)
            Me.columnShopDealerEmail = New Global.System.Data.DataColumn("ShopDealerEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopDealerEmail)
            Me.columnShopDealerName = New Global.System.Data.DataColumn("ShopDealerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopDealerName)
            Me.columnShopDelivery = New Global.System.Data.DataColumn("ShopDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopDelivery)
            Me.columnShopDeliveryArea = New Global.System.Data.DataColumn("ShopDeliveryArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopDeliveryArea)
            Me.columnShopSector = New Global.System.Data.DataColumn("ShopSector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopSector)
            Me.columnShopBusinessType = New Global.System.Data.DataColumn("ShopBusinessType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopBusinessType)
            Me.columnShopIndustry = New Global.System.Data.DataColumn("ShopIndustry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopIndustry)
            Me.columnCompanyIsEnableGst = New Global.System.Data.DataColumn("CompanyIsEnableGst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIsEnableGst)
            Me.columnCompanyGstEffectiveDate = New Global.System.Data.DataColumn("CompanyGstEffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyGstEffectiveDate)
            Me.columnShopStateName = New Global.System.Data.DataColumn("ShopStateName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopStateName)
            Me.columnShopArea = New Global.System.Data.DataColumn("ShopArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopArea)
            Me.columnIsProcessError = New Global.System.Data.DataColumn("IsProcessError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsProcessError)
            Me.columnProcessLog = New Global.System.Data.DataColumn("ProcessLog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessLog)
            Me.columnShopOpenTime = New Global.System.Data.DataColumn("ShopOpenTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopOpenTime)
            Me.columnShopCloseTime = New Global.System.Data.DataColumn("ShopCloseTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopCloseTime)
            Me.columnAcStockIDShipping = New Global.System.Data.DataColumn("AcStockIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockIDShipping)
            Me.columnAcStockUOMIDShipping = New Global.System.Data.DataColumn("AcStockUOMIDShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMIDShipping)
            Me.columnIsEnableUploadNewPriceProducts = New Global.System.Data.DataColumn("IsEnableUploadNewPriceProducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableUploadNewPriceProducts)
            Me.columnIsEnableShoppe2GoDeliveryApp = New Global.System.Data.DataColumn("IsEnableShoppe2GoDeliveryApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableShoppe2GoDeliveryApp)
            Me.columnIsEnableUploadProductQuantityFromExcel = New Global.System.Data.DataColumn("IsEnableUploadProductQuantityFromExcel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableUploadProductQuantityFromExcel)
            Me.columnProductQuantityFileNamePattern = New Global.System.Data.DataColumn("ProductQuantityFileNamePattern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductQuantityFileNamePattern)
            Me.columnProductQuantityFilePath = New Global.System.Data.DataColumn("ProductQuantityFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductQuantityFilePath)
            Me.columnPriceOption = New Global.System.Data.DataColumn("PriceOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceOption)
            Me.columnPrice2Option = New Global.System.Data.DataColumn("Price2Option", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice2Option)
            Me.columnPrice3Option = New Global.System.Data.DataColumn("Price3Option", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice3Option)
            Me.columnPrice4Option = New Global.System.Data.DataColumn("Price4Option", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice4Option)
            Me.columnPrice5Option = New Global.System.Data.DataColumn("Price5Option", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice5Option)
            Me.columnStockDescriptionOption = New Global.System.Data.DataColumn("StockDescriptionOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDescriptionOption)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShoppe2GoStore", New Global.System.Data.DataColumn() {Me.columnAcShoppe2GoStoreID}, true))
            Me.columnAcShoppe2GoStoreID.AllowDBNull = false
            Me.columnAcShoppe2GoStoreID.Unique = true
            Me.columnAcShoppe2GoStoreID.Caption = "Store ID"
            Me.columnAcShoppe2GoStoreID.MaxLength = 20
            Me.columnAcShoppe2GoStoreDesc.AllowDBNull = false
            Me.columnAcShoppe2GoStoreDesc.Caption = "Store Description"
            Me.columnAcShoppe2GoStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            Me.columnIsActive.MaxLength = 1
            Me.columnShoppe2GoLicenseID.Caption = "Store API Key"
            Me.columnShoppe2GoLicenseID.MaxLength = 100
            Me.columnShoppe2GoIdentity.Caption = "Access Token"
            Me.columnShoppe2GoIdentity.MaxLength = 100
            Me.columnShoppe2GoUserID.Caption = "User ID (Shoppe2Go)"
            Me.columnShoppe2GoUserID.MaxLength = 100
            Me.columnShoppe2GoPassword.Caption = "Password (Shoppe2Go)"
            Me.columnShoppe2GoPassword.MaxLength = 100
            Me.columnShopName.Caption = "Shop Name"
            Me.columnShopName.MaxLength = 100
            Me.columnCompanyName.Caption = "Company Name"
            Me.columnCompanyName.MaxLength = 100
            Me.columnCompanyRegNumber.Caption = "Company BRN"
            Me.columnCompanyRegNumber.MaxLength = 50
            Me.columnShoppe2GoHostName.Caption = "Host Name (Shoppe2Go)"
            Me.columnShoppe2GoHostName.MaxLength = 100
            Me.columnShoppe2GoAPIUrl.Caption = "Store API URL"
            Me.columnShoppe2GoAPIUrl.MaxLength = 300
            Me.columnShopLogo.Caption = "Logo"
            Me.columnShopGSTNumber.Caption = "GST Number"
            Me.columnShopGSTNumber.MaxLength = 50
            Me.columnShopAddress1.Caption = "Address 1"
            Me.columnShopAddress1.MaxLength = 100
            Me.columnShopAddress2.Caption = "Address 2"
            Me.columnShopAddress2.MaxLength = 100
            Me.columnShopCity.Caption = "City"
            Me.columnShopCity.MaxLength = 100
            Me.columnShopPostCode.Caption = "Postal Code"
            Me.columnShopPostCode.MaxLength = 10
            Me.columnShopState.Caption = "State"
            Me.columnShopState.MaxLength = 50
            Me.columnShopCountry.Caption = "Country"
            Me.columnShopCountry.MaxLength = 50
            Me.columnShopPhoneNumber.Caption = "Phone Number"
            Me.columnShopPhoneNumber.MaxLength = 100
            Me.columnShopFaxNumber.Caption = "Fax Number"
            Me.columnShopFaxNumber.MaxLength = 100
            Me.columnShopContactName.Caption = "Contact Name"
            Me.columnShopContactName.MaxLength = 100
            Me.columnShopMobileNumber.Caption = "Mobile Number"
            Me.columnShopMobileNumber.MaxLength = 100
            Me.columnShopEmail.Caption = "Email"
            Me.columnShopEmail.MaxLength = 100
            Me.columnShopLongitude.Caption = "Longitude"
            Me.columnShopLongitude.MaxLength = 20
            Me.columnShopLatitude.Caption = "Latitude"
            Me.columnShopLatitude.MaxLength = 20
            Me.columnShopPosURL.Caption = "Shop Pos URL"
            Me.columnShopPosURL.MaxLength = 300
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            Me.columnStamp.AllowDBNull = false
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnShopBrandType.Caption = "Brand Type"
            Me.columnShopBrandType.MaxLength = 20
            Me.columnShopKeyword.Caption = "Keyword"
            Me.columnShopKeyword.MaxLength = 100
            Me.columnShopDealerEmail.Caption = "Dealer Email"
            Me.columnShopDealerEmail.MaxLength = 100
            Me.columnShopDealerName.Caption = "Dealer Name"
            Me.columnShopDealerName.MaxLength = 100
            Me.columnShopDelivery.Caption = "Provide Delivery Service?"
            Me.columnShopDelivery.DefaultValue = CType("N",String)
            Me.columnShopDelivery.MaxLength = 1
            Me.columnShopDeliveryArea.Caption = "Delivery Area"
            Me.columnShopDeliveryArea.MaxLength = 512
            Me.columnShopSector.Caption = "Sector"
            Me.columnShopSector.MaxLength = 100
            Me.columnShopBusinessType.Caption = "Business Type"
            Me.columnShopBusinessType.MaxLength = 100
            Me.columnShopIndustry.Caption = "Industry"
            Me.columnShopIndustry.MaxLength = 100
            Me.columnCompanyIsEnableGst.Caption = "Company Is Enable Gst"
            Me.columnCompanyGstEffectiveDate.Caption = "Company Gst Effective Date"
            Me.columnShopStateName.Caption = "State Name"
            Me.columnShopArea.Caption = "Area"
            Me.columnIsProcessError.AllowDBNull = false
            Me.columnIsProcessError.Caption = "Is Process Error"
            Me.columnIsProcessError.MaxLength = 1
            Me.columnProcessLog.Caption = "Process Log"
            Me.columnShopOpenTime.Caption = "Shop Open Time"
            Me.columnShopCloseTime.Caption = "Shop Close Time"
            Me.columnAcStockIDShipping.Caption = "Stock ID for Shipping"
            Me.columnAcStockIDShipping.MaxLength = 40
            Me.columnAcStockUOMIDShipping.Caption = "Stock UOM ID for Shipping"
            Me.columnAcStockUOMIDShipping.MaxLength = 20
            Me.columnIsEnableUploadNewPriceProducts.Caption = "Enable Upload New Price Products"
            Me.columnIsEnableUploadNewPriceProducts.MaxLength = 1
            Me.columnIsEnableShoppe2GoDeliveryApp.Caption = "Enable Delivery App Process"
            Me.columnIsEnableShoppe2GoDeliveryApp.MaxLength = 1
            Me.columnIsEnableUploadProductQuantityFromExcel.AllowDBNull = false
            Me.columnIsEnableUploadProductQuantityFromExcel.Caption = "Enable Upload Products Quantity From Excel"
            Me.columnIsEnableUploadProductQuantityFromExcel.DefaultValue = CType("N",String)
            Me.columnIsEnableUploadProductQuantityFromExcel.MaxLength = 1
            Me.columnProductQuantityFileNamePattern.Caption = "Product Quantity File Name Pattern"
            Me.columnProductQuantityFilePath.Caption = "Product Quantity File Path"
            Me.columnPriceOption.AllowDBNull = false
            Me.columnPriceOption.Caption = "Price 1 Option"
            Me.columnPriceOption.DefaultValue = CType("Price 1",String)
            Me.columnPriceOption.MaxLength = 20
            Me.columnPrice2Option.AllowDBNull = false
            Me.columnPrice2Option.Caption = "Price 2 Option"
            Me.columnPrice2Option.DefaultValue = CType("Price 2",String)
            Me.columnPrice2Option.MaxLength = 20
            Me.columnPrice3Option.AllowDBNull = false
            Me.columnPrice3Option.Caption = "Price 3 Option"
            Me.columnPrice3Option.DefaultValue = CType("Price 3",String)
            Me.columnPrice3Option.MaxLength = 20
            Me.columnPrice4Option.AllowDBNull = false
            Me.columnPrice4Option.Caption = "Price 4 Option"
            Me.columnPrice4Option.DefaultValue = CType("Price 4",String)
            Me.columnPrice4Option.MaxLength = 20
            Me.columnPrice5Option.AllowDBNull = false
            Me.columnPrice5Option.Caption = "Price 5 Option"
            Me.columnPrice5Option.DefaultValue = CType("Price 5",String)
            Me.columnPrice5Option.MaxLength = 20
            Me.columnStockDescriptionOption.AllowDBNull = false
            Me.columnStockDescriptionOption.Caption = "Stock Description Option"
            Me.columnStockDescriptionOption.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcShoppe2GoStoreRow() As AcShoppe2GoStoreRow
            Return CType(Me.NewRow,AcShoppe2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShoppe2GoStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShoppe2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcShoppe2GoStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoStoreRowChanged(Me, New AcShoppe2GoStoreRowChangeEvent(CType(e.Row,AcShoppe2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShoppe2GoStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoStoreRowChanging(Me, New AcShoppe2GoStoreRowChangeEvent(CType(e.Row,AcShoppe2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShoppe2GoStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoStoreRowDeleted(Me, New AcShoppe2GoStoreRowChangeEvent(CType(e.Row,AcShoppe2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShoppe2GoStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShoppe2GoStoreRowDeleting(Me, New AcShoppe2GoStoreRowChangeEvent(CType(e.Row,AcShoppe2GoStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcShoppe2GoStoreRow(ByVal row As AcShoppe2GoStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22350Shoppe2GoStoreDM = New ims22350Shoppe2GoStoreDM()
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
            attribute2.FixedValue = "AcShoppe2GoStoreDataTable"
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

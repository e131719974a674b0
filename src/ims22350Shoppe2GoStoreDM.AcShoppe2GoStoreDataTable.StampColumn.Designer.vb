Partial Public Class ims22350Shoppe2GoStoreDM
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AcShoppe2GoStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShoppe2GoStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopBrandTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopBrandType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopKeywordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopKeyword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopDealerEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopDealerEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopDealerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopDealerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopDeliveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopDelivery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopDeliveryAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopDeliveryArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopBusinessTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopBusinessType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopIndustry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyIsEnableGstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIsEnableGst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyGstEffectiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyGstEffectiveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopStateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopStateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopAreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsProcessErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsProcessError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopOpenTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopOpenTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopCloseTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopCloseTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockIDShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableUploadNewPriceProductsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableUploadNewPriceProducts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableShoppe2GoDeliveryAppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableShoppe2GoDeliveryApp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableUploadProductQuantityFromExcelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableUploadProductQuantityFromExcel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductQuantityFileNamePatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductQuantityFileNamePattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductQuantityFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductQuantityFilePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Price2OptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice2Option
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Price3OptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice3Option
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Price4OptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice4Option
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Price5OptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice5Option
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescriptionOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescriptionOption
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcShoppe2GoStoreRow
            Get
                Return CType(Me.Rows(index),AcShoppe2GoStoreRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcShoppe2GoStoreRow(ByVal row As AcShoppe2GoStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcShoppe2GoStoreRow( _
                    ByVal AcShoppe2GoStoreID As String,  _
                    ByVal AcShoppe2GoStoreDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal IsActive As String,  _
                    ByVal Shoppe2GoLicenseID As String,  _
                    ByVal Shoppe2GoIdentity As String,  _
                    ByVal Shoppe2GoUserID As String,  _
                    ByVal Shoppe2GoPassword As String,  _
                    ByVal ShopName As String,  _
                    ByVal CompanyName As String,  _
                    ByVal CompanyRegNumber As String,  _
                    ByVal Shoppe2GoHostName As String,  _
                    ByVal Shoppe2GoAPIUrl As String,  _
                    ByVal ShopLogo() As Byte,  _
                    ByVal ShopGSTNumber As String,  _
                    ByVal ShopAddress1 As String,  _
                    ByVal ShopAddress2 As String,  _
                    ByVal ShopCity As String,  _
                    ByVal ShopPostCode As String,  _
                    ByVal ShopState As String,  _
                    ByVal ShopCountry As String,  _
                    ByVal ShopPhoneNumber As String,  _
                    ByVal ShopFaxNumber As String,  _
                    ByVal ShopContactName As String,  _
                    ByVal ShopMobileNumber As String,  _
                    ByVal ShopEmail As String,  _
                    ByVal ShopLongitude As String,  _
                    ByVal ShopLatitude As String,  _
                    ByVal ShopPosURL As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal ShopBrandType As String,  _
                    ByVal ShopKeyword As String,  _
                    ByVal ShopDealerEmail As String,  _
                    ByVal ShopDealerName As String,  _
                    ByVal ShopDelivery As String,  _
                    ByVal ShopDeliveryArea As String,  _
                    ByVal ShopSector As String,  _
                    ByVal ShopBusinessType As String,  _
                    ByVal ShopIndustry As String,  _
                    ByVal CompanyIsEnableGst As String,  _
                    ByVal CompanyGstEffectiveDate As Date,  _
                    ByVal ShopStateName As String,  _
                    ByVal ShopArea As String,  _
                    ByVal IsProcessError As String,  _
                    ByVal ProcessLog As String,  _
                    ByVal ShopOpenTime As Date,  _
                    ByVal ShopCloseTime As Date,  _
                    ByVal AcStockIDShipping As String,  _
                    ByVal AcStockUOMIDShipping As String,  _
                    ByVal IsEnableUploadNewPriceProducts As String,  _
                    ByVal IsEnableShoppe2GoDeliveryApp As String,  _
                    ByVal IsEnableUploadProductQuantityFromExcel As String,  _
                    ByVal ProductQuantityFileNamePattern As String,  _
                    ByVal ProductQuantityFilePath As String,  _
                    ByVal PriceOption As String,  _
                    ByVal Price2Option As String,  _
                    ByVal Price3Option As String,  _
                    ByVal Price4Option As String,  _
                    ByVal Price5Option As String,  _
                    ByVal StockDescriptionOption As String) As AcShoppe2GoStoreRow
            Dim rowAcShoppe2GoStoreRow As AcShoppe2GoStoreRow = CType(Me.NewRow,AcShoppe2GoStoreRow)
            Dim columnValuesArray() As Object = New Object() {AcShoppe2GoStoreID, AcShoppe2GoStoreDesc, AcCompanyID, AcLocationID, IsActive, Shoppe2GoLicenseID, Shoppe2GoIdentity, Shoppe2GoUserID, Shoppe2GoPassword, ShopName, CompanyName, CompanyRegNumber, Shoppe2GoHostName, Shoppe2GoAPIUrl, ShopLogo, ShopGSTNumber, ShopAddress1, ShopAddress2, ShopCity, ShopPostCode, ShopState, ShopCountry, ShopPhoneNumber, ShopFaxNumber, ShopContactName, ShopMobileNumber, ShopEmail, ShopLongitude, ShopLatitude, ShopPosURL, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationDesc, ShopBrandType, ShopKeyword, ShopDealerEmail, ShopDealerName, ShopDelivery, ShopDeliveryArea, ShopSector, ShopBusinessType, ShopIndustry, CompanyIsEnableGst, CompanyGstEffectiveDate, ShopStateName, ShopArea, IsProcessError, ProcessLog, ShopOpenTime, ShopCloseTime, AcStockIDShipping, AcStockUOMIDShipping, IsEnableUploadNewPriceProducts, IsEnableShoppe2GoDeliveryApp, IsEnableUploadProductQuantityFromExcel, ProductQuantityFileNamePattern, ProductQuantityFilePath, PriceOption, Price2Option, Price3Option, Price4Option, Price5Option, StockDescriptionOption}
            rowAcShoppe2GoStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcShoppe2GoStoreRow)
            Return rowAcShoppe2GoStoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcShoppe2GoStoreID(ByVal AcShoppe2GoStoreID As String) As AcShoppe2GoStoreRow
            Return CType(Me.Rows.Find(New Object() {AcShoppe2GoStoreID}),AcShoppe2GoStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcShoppe2GoStoreDataTable = CType(MyBase.Clone,AcShoppe2GoStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcShoppe2GoStoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcShoppe2GoStoreID = MyBase.Columns("AcShoppe2GoStoreID")
            Me.columnAcShoppe2GoStoreDesc = MyBase.Columns("AcShoppe2GoStoreDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnShoppe2GoLicenseID = MyBase.Columns("Shoppe2GoLicenseID")
            Me.columnShoppe2GoIdentity = MyBase.Columns("Shoppe2GoIdentity")
            Me.columnShoppe2GoUserID = MyBase.Columns("Shoppe2GoUserID")
            Me.columnShoppe2GoPassword = MyBase.Columns("Shoppe2GoPassword")
            Me.columnShopName = MyBase.Columns("ShopName")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyRegNumber = MyBase.Columns("CompanyRegNumber")
            Me.columnShoppe2GoHostName = MyBase.Columns("Shoppe2GoHostName")
            Me.columnShoppe2GoAPIUrl = MyBase.Columns("Shoppe2GoAPIUrl")
            Me.columnShopLogo = MyBase.Columns("ShopLogo")
            Me.columnShopGSTNumber = MyBase.Columns("ShopGSTNumber")
            Me.columnShopAddress1 = MyBase.Columns("ShopAddress1")
            Me.columnShopAddress2 = MyBase.Columns("ShopAddress2")
            Me.columnShopCity = MyBase.Columns("ShopCity")
            Me.columnShopPostCode = MyBase.Columns("ShopPostCode")
            Me.columnShopState = MyBase.Columns("ShopState")
            Me.columnShopCountry = MyBase.Columns("ShopCountry")
            Me.columnShopPhoneNumber = MyBase.Columns("ShopPhoneNumber")
            Me.columnShopFaxNumber = MyBase.Columns("ShopFaxNumber")
            Me.columnShopContactName = MyBase.Columns("ShopContactName")
            Me.columnShopMobileNumber = MyBase.Columns("ShopMobileNumber")
            Me.columnShopEmail = MyBase.Columns("ShopEmail")
            Me.columnShopLongitude = MyBase.Columns("ShopLongitude")
            Me.columnShopLatitude = MyBase.Columns("ShopLatitude")
            Me.columnShopPosURL = MyBase.Columns("ShopPosURL")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnShopBrandType = MyBase.Columns("ShopBrandType")
            Me.columnShopKeyword = MyBase.Columns("ShopKeyword")
            Me.columnShopDealerEmail = MyBase.Columns("ShopDealerEmail")
            Me.columnShopDealerName = MyBase.Columns("ShopDealerName")
            Me.columnShopDelivery = MyBase.Columns("ShopDelivery")
            Me.columnShopDeliveryArea = MyBase.Columns("ShopDeliveryArea")
            Me.columnShopSector = MyBase.Columns("ShopSector")
            Me.columnShopBusinessType = MyBase.Columns("ShopBusinessType")
            Me.columnShopIndustry = MyBase.Columns("ShopIndustry")
            Me.columnCompanyIsEnableGst = MyBase.Columns("CompanyIsEnableGst")
            Me.columnCompanyGstEffectiveDate = MyBase.Columns("CompanyGstEffectiveDate")
            Me.columnShopStateName = MyBase.Columns("ShopStateName")
            Me.columnShopArea = MyBase.Columns("ShopArea")
            Me.columnIsProcessError = MyBase.Columns("IsProcessError")
            Me.columnProcessLog = MyBase.Columns("ProcessLog")
            Me.columnShopOpenTime = MyBase.Columns("ShopOpenTime")
            Me.columnShopCloseTime = MyBase.Columns("ShopCloseTime")
            Me.columnAcStockIDShipping = MyBase.Columns("AcStockIDShipping")
            Me.columnAcStockUOMIDShipping = MyBase.Columns("AcStockUOMIDShipping")
            Me.columnIsEnableUploadNewPriceProducts = MyBase.Columns("IsEnableUploadNewPriceProducts")
            Me.columnIsEnableShoppe2GoDeliveryApp = MyBase.Columns("IsEnableShoppe2GoDeliveryApp")
            Me.columnIsEnableUploadProductQuantityFromExcel = MyBase.Columns("IsEnableUploadProductQuantityFromExcel")
            Me.columnProductQuantityFileNamePattern = MyBase.Columns("ProductQuantityFileNamePattern")
            Me.columnProductQuantityFilePath = MyBase.Columns("ProductQuantityFilePath")
            Me.columnPriceOption = MyBase.Columns("PriceOption")
            Me.columnPrice2Option = MyBase.Columns("Price2Option")
            Me.columnPrice3Option = MyBase.Columns("Price3Option")
            Me.columnPrice4Option = MyBase.Columns("Price4Option")
            Me.columnPrice5Option = MyBase.Columns("Price5Option")
            Me.columnStockDescriptionOption = MyBase.Columns("StockDescriptionOption")
        End Sub
        
    End Class
    
End Class

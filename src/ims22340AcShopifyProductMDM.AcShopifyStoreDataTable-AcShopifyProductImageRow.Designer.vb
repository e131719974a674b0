Option Strict Off
Option Explicit On

Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyStoreRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcShopifyStoreID = New Global.System.Data.DataColumn("AcShopifyStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyStoreID)
            Me.columnAcShopifyStoreDesc = New Global.System.Data.DataColumn("AcShopifyStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcShopifyStoreDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnShopifyURL = New Global.System.Data.DataColumn("ShopifyURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyURL)
            Me.columnShopifyAPIKey = New Global.System.Data.DataColumn("ShopifyAPIKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAPIKey)
            Me.columnShopifyAPIPassword = New Global.System.Data.DataColumn("ShopifyAPIPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAPIPassword)
            Me.columnShopifyAPISharedSecret = New Global.System.Data.DataColumn("ShopifyAPISharedSecret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAPISharedSecret)
            Me.columnShopifyAddress1 = New Global.System.Data.DataColumn("ShopifyAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAddress1)
            Me.columnShopifyAddress2 = New Global.System.Data.DataColumn("ShopifyAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyAddress2)
            Me.columnShopifyCity = New Global.System.Data.DataColumn("ShopifyCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCity)
            Me.columnShopifyCountry = New Global.System.Data.DataColumn("ShopifyCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountry)
            Me.columnShopifyCountryCode = New Global.System.Data.DataColumn("ShopifyCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountryCode)
            Me.columnShopifyCountryName = New Global.System.Data.DataColumn("ShopifyCountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountryName)
            Me.columnShopifyCreatedAt = New Global.System.Data.DataColumn("ShopifyCreatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCreatedAt)
            Me.columnShopifyUpdatedAt = New Global.System.Data.DataColumn("ShopifyUpdatedAt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyUpdatedAt)
            Me.columnShopifyCustomerEmail = New Global.System.Data.DataColumn("ShopifyCustomerEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCustomerEmail)
            Me.columnShopifyCurrency = New Global.System.Data.DataColumn("ShopifyCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCurrency)
            Me.columnShopifyDomain = New Global.System.Data.DataColumn("ShopifyDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyDomain)
            Me.columnShopifyEmail = New Global.System.Data.DataColumn("ShopifyEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyEmail)
            Me.columnShopifyGoogleAppsDomain = New Global.System.Data.DataColumn("ShopifyGoogleAppsDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyGoogleAppsDomain)
            Me.columnShopifyGoogleAppsLoginEnabled = New Global.System.Data.DataColumn("ShopifyGoogleAppsLoginEnabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyGoogleAppsLoginEnabled)
            Me.columnShopifyID = New Global.System.Data.DataColumn("ShopifyID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyID)
            Me.columnShopifyLatitude = New Global.System.Data.DataColumn("ShopifyLatitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyLatitude)
            Me.columnShopifyLongitude = New Global.System.Data.DataColumn("ShopifyLongitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyLongitude)
            Me.columnShopifyMoneyFormat = New Global.System.Data.DataColumn("ShopifyMoneyFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMoneyFormat)
            Me.columnShopifyMoneyWithCurrencyFormat = New Global.System.Data.DataColumn("ShopifyMoneyWithCurrencyFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMoneyWithCurrencyFormat)
            Me.columnShopifyMyShopifyDomain = New Global.System.Data.DataColumn("ShopifyMyShopifyDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyMyShopifyDomain)
            Me.columnShopifyName = New Global.System.Data.DataColumn("ShopifyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyName)
            Me.columnShopifyPlanName = New Global.System.Data.DataColumn("ShopifyPlanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPlanName)
            Me.columnShopifyHasDiscounts = New Global.System.Data.DataColumn("ShopifyHasDiscounts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyHasDiscounts)
            Me.columnShopifyHasGiftCards = New Global.System.Data.DataColumn("ShopifyHasGiftCards", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyHasGiftCards)
            Me.columnShopifyPlanDisplayName = New Global.System.Data.DataColumn("ShopifyPlanDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPlanDisplayName)
            Me.columnShopifyPasswordEnabled = New Global.System.Data.DataColumn("ShopifyPasswordEnabled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPasswordEnabled)
            Me.columnShopifyPhone = New Global.System.Data.DataColumn("ShopifyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPhone)
            Me.columnShopifyPrimaryLocale = New Global.System.Data.DataColumn("ShopifyPrimaryLocale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyPrimaryLocale)
            Me.columnShopifyProvince = New Global.System.Data.DataColumn("ShopifyProvince", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyProvince)
            Me.columnShopifyProvinceCode = New Global.System.Data.DataColumn("ShopifyProvinceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyProvinceCode)
            Me.columnShopifyShopOwner = New Global.System.Data.DataColumn("ShopifyShopOwner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyShopOwner)
            Me.columnShopifySource = New Global.System.Data.DataColumn("ShopifySource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifySource)
            Me.columnShopifyForceSSL = New Global.System.Data.DataColumn("ShopifyForceSSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyForceSSL)
            Me.columnShopifyTaxShipping = New Global.System.Data.DataColumn("ShopifyTaxShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTaxShipping)
            Me.columnShopifyTaxesIncluded = New Global.System.Data.DataColumn("ShopifyTaxesIncluded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTaxesIncluded)
            Me.columnShopifyCountyTaxes = New Global.System.Data.DataColumn("ShopifyCountyTaxes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyCountyTaxes)
            Me.columnShopifyTimeZone = New Global.System.Data.DataColumn("ShopifyTimeZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyTimeZone)
            Me.columnShopifyIANATimeZone = New Global.System.Data.DataColumn("ShopifyIANATimeZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyIANATimeZone)
            Me.columnShopifyZip = New Global.System.Data.DataColumn("ShopifyZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyZip)
            Me.columnShopifyHasStoreFront = New Global.System.Data.DataColumn("ShopifyHasStoreFront", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifyHasStoreFront)
            Me.columnShopifySetupRequired = New Global.System.Data.DataColumn("ShopifySetupRequired", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShopifySetupRequired)
            Me.columnSyncProductPriceCode = New Global.System.Data.DataColumn("SyncProductPriceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductPriceCode)
            Me.columnSyncProductType = New Global.System.Data.DataColumn("SyncProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductType)
            Me.columnSyncProductVendor = New Global.System.Data.DataColumn("SyncProductVendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductVendor)
            Me.columnSyncProductTitle = New Global.System.Data.DataColumn("SyncProductTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductTitle)
            Me.columnSyncProductSKU = New Global.System.Data.DataColumn("SyncProductSKU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductSKU)
            Me.columnSyncProductBarcode = New Global.System.Data.DataColumn("SyncProductBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductBarcode)
            Me.columnSyncProductImageIfNew = New Global.System.Data.DataColumn("SyncProductImageIfNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductImageIfNew)
            Me.columnSyncProductQuantity = New Global.System.Data.DataColumn("SyncProductQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductQuantity)
            Me.columnSyncProductRequiresShipping = New Global.System.Data.DataColumn("SyncProductRequiresShipping", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductRequiresShipping)
            Me.columnSyncProductInventoryManagement = New Global.System.Data.DataColumn("SyncProductInventoryManagement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductInventoryManagement)
            Me.columnSyncProductInventoryPolicy = New Global.System.Data.DataColumn("SyncProductInventoryPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductInventoryPolicy)
            Me.columnSyncProductWeightUnit = New Global.System.Data.DataColumn("SyncProductWeightUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncProductWeightUnit)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcShopifyStore", New Global.System.Data.DataColumn() {Me.columnAcShopifyStoreID}, true))
            Me.columnAcShopifyStoreID.AllowDBNull = false
            Me.columnAcShopifyStoreID.Unique = true
            Me.columnAcShopifyStoreID.MaxLength = 20
            Me.columnAcShopifyStoreDesc.AllowDBNull = false
            Me.columnAcShopifyStoreDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.MaxLength = 1
            Me.columnShopifyURL.MaxLength = 300
            Me.columnShopifyAPIKey.MaxLength = 100
            Me.columnShopifyAPIPassword.MaxLength = 100
            Me.columnShopifyAPISharedSecret.MaxLength = 100
            Me.columnShopifyAddress1.MaxLength = 100
            Me.columnShopifyAddress2.MaxLength = 100
            Me.columnShopifyCity.MaxLength = 100
            Me.columnShopifyCountry.MaxLength = 10
            Me.columnShopifyCountryCode.MaxLength = 10
            Me.columnShopifyCountryName.MaxLength = 100
            Me.columnShopifyCreatedAt.MaxLength = 30
            Me.columnShopifyUpdatedAt.MaxLength = 30
            Me.columnShopifyCustomerEmail.MaxLength = 100
            Me.columnShopifyCurrency.MaxLength = 10
            Me.columnShopifyDomain.MaxLength = 100
            Me.columnShopifyEmail.MaxLength = 100
            Me.columnShopifyGoogleAppsDomain.MaxLength = 100
            Me.columnShopifyGoogleAppsLoginEnabled.MaxLength = 100
            Me.columnShopifyLatitude.MaxLength = 20
            Me.columnShopifyLongitude.MaxLength = 20
            Me.columnShopifyMoneyFormat.MaxLength = 100
            Me.columnShopifyMoneyWithCurrencyFormat.MaxLength = 100
            Me.columnShopifyMyShopifyDomain.MaxLength = 100
            Me.columnShopifyName.MaxLength = 100
            Me.columnShopifyPlanName.MaxLength = 100
            Me.columnShopifyHasDiscounts.MaxLength = 10
            Me.columnShopifyHasGiftCards.MaxLength = 10
            Me.columnShopifyPlanDisplayName.MaxLength = 100
            Me.columnShopifyPasswordEnabled.MaxLength = 10
            Me.columnShopifyPhone.MaxLength = 100
            Me.columnShopifyPrimaryLocale.MaxLength = 10
            Me.columnShopifyProvince.MaxLength = 100
            Me.columnShopifyProvinceCode.MaxLength = 100
            Me.columnShopifyShopOwner.MaxLength = 100
            Me.columnShopifySource.MaxLength = 100
            Me.columnShopifyForceSSL.MaxLength = 10
            Me.columnShopifyTaxShipping.MaxLength = 10
            Me.columnShopifyTaxesIncluded.MaxLength = 10
            Me.columnShopifyCountyTaxes.MaxLength = 10
            Me.columnShopifyTimeZone.MaxLength = 100
            Me.columnShopifyIANATimeZone.MaxLength = 100
            Me.columnShopifyZip.MaxLength = 20
            Me.columnShopifyHasStoreFront.MaxLength = 10
            Me.columnShopifySetupRequired.MaxLength = 10
            Me.columnAcLocationID.Caption = "Location ID (Quantity Source)"
            Me.columnAcLocationID.MaxLength = 20
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcShopifyStoreRow() As AcShopifyStoreRow
            Return CType(Me.NewRow,AcShopifyStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShopifyStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShopifyStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcShopifyStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowChanged(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShopifyStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowChanging(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShopifyStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowDeleted(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShopifyStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowDeleting(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcShopifyStoreRow(ByVal row As AcShopifyStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22340AcShopifyProductMDM = New ims22340AcShopifyProductMDM()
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
            attribute2.FixedValue = "AcShopifyStoreDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcShopifyProductImageRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcShopifyProductImage As AcShopifyProductImageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcShopifyProductImage = CType(Me.Table,AcShopifyProductImageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShopifyProductImageID() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductImage.AcShopifyProductImageIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyProductImage.AcShopifyProductImageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShopifyStoreID() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductImage.AcShopifyStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyProductImage.AcShopifyStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductImage.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyProductImage.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShopifyProductMID() As String
            Get
                Return CType(Me(Me.tableAcShopifyProductImage.AcShopifyProductMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyProductImage.AcShopifyProductMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyCreatedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyProductImage.ShopifyCreatedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCreatedAt' in table 'AcShopifyProductImage' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyProductImage.ShopifyCreatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyImageID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyProductImage.ShopifyImageIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyImageID' in table 'AcShopifyProductImage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyProductImage.ShopifyImageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopifyPosition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyProductImage.ShopifyPositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPosition' in table 'AcShopifyProductImage' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyProductImage.ShopifyPositionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

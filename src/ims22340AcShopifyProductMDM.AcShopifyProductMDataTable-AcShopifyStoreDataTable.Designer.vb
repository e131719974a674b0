Option Strict Off
Option Explicit On

Partial Public Class ims22340AcShopifyProductMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyProductMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyProductMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShopifyProductMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductMRowChanging(Me, New AcShopifyProductMRowChangeEvent(CType(e.Row,AcShopifyProductMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShopifyProductMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductMRowDeleted(Me, New AcShopifyProductMRowChangeEvent(CType(e.Row,AcShopifyProductMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShopifyProductMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShopifyProductMRowDeleting(Me, New AcShopifyProductMRowChangeEvent(CType(e.Row,AcShopifyProductMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcShopifyProductMRow(ByVal row As AcShopifyProductMRow)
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
            attribute2.FixedValue = "AcShopifyProductMDataTable"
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
    Partial Public Class AcShopifyStoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcShopifyStoreRow)
        
        Private columnAcShopifyStoreID As Global.System.Data.DataColumn
        
        Private columnAcShopifyStoreDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnIsActive As Global.System.Data.DataColumn
        
        Private columnShopifyURL As Global.System.Data.DataColumn
        
        Private columnShopifyAPIKey As Global.System.Data.DataColumn
        
        Private columnShopifyAPIPassword As Global.System.Data.DataColumn
        
        Private columnShopifyAPISharedSecret As Global.System.Data.DataColumn
        
        Private columnShopifyAddress1 As Global.System.Data.DataColumn
        
        Private columnShopifyAddress2 As Global.System.Data.DataColumn
        
        Private columnShopifyCity As Global.System.Data.DataColumn
        
        Private columnShopifyCountry As Global.System.Data.DataColumn
        
        Private columnShopifyCountryCode As Global.System.Data.DataColumn
        
        Private columnShopifyCountryName As Global.System.Data.DataColumn
        
        Private columnShopifyCreatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyUpdatedAt As Global.System.Data.DataColumn
        
        Private columnShopifyCustomerEmail As Global.System.Data.DataColumn
        
        Private columnShopifyCurrency As Global.System.Data.DataColumn
        
        Private columnShopifyDomain As Global.System.Data.DataColumn
        
        Private columnShopifyEmail As Global.System.Data.DataColumn
        
        Private columnShopifyGoogleAppsDomain As Global.System.Data.DataColumn
        
        Private columnShopifyGoogleAppsLoginEnabled As Global.System.Data.DataColumn
        
        Private columnShopifyID As Global.System.Data.DataColumn
        
        Private columnShopifyLatitude As Global.System.Data.DataColumn
        
        Private columnShopifyLongitude As Global.System.Data.DataColumn
        
        Private columnShopifyMoneyFormat As Global.System.Data.DataColumn
        
        Private columnShopifyMoneyWithCurrencyFormat As Global.System.Data.DataColumn
        
        Private columnShopifyMyShopifyDomain As Global.System.Data.DataColumn
        
        Private columnShopifyName As Global.System.Data.DataColumn
        
        Private columnShopifyPlanName As Global.System.Data.DataColumn
        
        Private columnShopifyHasDiscounts As Global.System.Data.DataColumn
        
        Private columnShopifyHasGiftCards As Global.System.Data.DataColumn
        
        Private columnShopifyPlanDisplayName As Global.System.Data.DataColumn
        
        Private columnShopifyPasswordEnabled As Global.System.Data.DataColumn
        
        Private columnShopifyPhone As Global.System.Data.DataColumn
        
        Private columnShopifyPrimaryLocale As Global.System.Data.DataColumn
        
        Private columnShopifyProvince As Global.System.Data.DataColumn
        
        Private columnShopifyProvinceCode As Global.System.Data.DataColumn
        
        Private columnShopifyShopOwner As Global.System.Data.DataColumn
        
        Private columnShopifySource As Global.System.Data.DataColumn
        
        Private columnShopifyForceSSL As Global.System.Data.DataColumn
        
        Private columnShopifyTaxShipping As Global.System.Data.DataColumn
        
        Private columnShopifyTaxesIncluded As Global.System.Data.DataColumn
        
        Private columnShopifyCountyTaxes As Global.System.Data.DataColumn
        
        Private columnShopifyTimeZone As Global.System.Data.DataColumn
        
        Private columnShopifyIANATimeZone As Global.System.Data.DataColumn
        
        Private columnShopifyZip As Global.System.Data.DataColumn
        
        Private columnShopifyHasStoreFront As Global.System.Data.DataColumn
        
        Private columnShopifySetupRequired As Global.System.Data.DataColumn
        
        Private columnSyncProductPriceCode As Global.System.Data.DataColumn
        
        Private columnSyncProductType As Global.System.Data.DataColumn
        
        Private columnSyncProductVendor As Global.System.Data.DataColumn
        
        Private columnSyncProductTitle As Global.System.Data.DataColumn
        
        Private columnSyncProductSKU As Global.System.Data.DataColumn
        
        Private columnSyncProductBarcode As Global.System.Data.DataColumn
        
        Private columnSyncProductImageIfNew As Global.System.Data.DataColumn
        
        Private columnSyncProductQuantity As Global.System.Data.DataColumn
        
        Private columnSyncProductRequiresShipping As Global.System.Data.DataColumn
        
        Private columnSyncProductInventoryManagement As Global.System.Data.DataColumn
        
        Private columnSyncProductInventoryPolicy As Global.System.Data.DataColumn
        
        Private columnSyncProductWeightUnit As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcShopifyStore"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcShopifyStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShopifyStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcShopifyStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShopifyStoreDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyAPIKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyAPIKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyAPIPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyAPIPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyAPISharedSecretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyAPISharedSecret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCountryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCountryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCreatedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCreatedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyUpdatedAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyUpdatedAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCustomerEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCustomerEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyDomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyDomain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyGoogleAppsDomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyGoogleAppsDomain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyGoogleAppsLoginEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyGoogleAppsLoginEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyLatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyLongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyLongitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyMoneyFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyMoneyFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyMoneyWithCurrencyFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyMoneyWithCurrencyFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyMyShopifyDomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyMyShopifyDomain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyPlanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyPlanName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyHasDiscountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyHasDiscounts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyHasGiftCardsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyHasGiftCards
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyPlanDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyPlanDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyPasswordEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyPasswordEnabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyPrimaryLocaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyPrimaryLocale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyProvince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyProvinceCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyProvinceCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyShopOwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyShopOwner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifySourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifySource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyForceSSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyForceSSL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyTaxShippingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyTaxShipping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyTaxesIncludedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyTaxesIncluded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyCountyTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyCountyTaxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyTimeZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyTimeZone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyIANATimeZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyIANATimeZone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifyHasStoreFrontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifyHasStoreFront
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShopifySetupRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShopifySetupRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductPriceCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductPriceCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductVendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductVendor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductSKUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductSKU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductImageIfNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductImageIfNew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SyncProductQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncProductQuantity
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShopifyStoreRowChanging As AcShopifyStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShopifyStoreRowChanged As AcShopifyStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShopifyStoreRowDeleting As AcShopifyStoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcShopifyStoreRowDeleted As AcShopifyStoreRowChangeEventHandler
        
    End Class
    
End Class

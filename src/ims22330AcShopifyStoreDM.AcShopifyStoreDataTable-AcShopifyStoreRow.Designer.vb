Option Strict Off
Option Explicit On

Partial Public Class ims22330AcShopifyStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyStoreDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event AcShopifyStoreRowChanging As AcShopifyStoreRowChangeEventHandler
        
        Public Event AcShopifyStoreRowChanged As AcShopifyStoreRowChangeEventHandler
        
        Public Event AcShopifyStoreRowDeleting As AcShopifyStoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAcShopifyStoreRow() As AcShopifyStoreRow
            Return CType(Me.NewRow,AcShopifyStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcShopifyStoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcShopifyStoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcShopifyStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowChanged(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcShopifyStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowChanging(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcShopifyStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowDeleted(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcShopifyStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcShopifyStoreRowDeleting(Me, New AcShopifyStoreRowChangeEvent(CType(e.Row,AcShopifyStoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAcShopifyStoreRow(ByVal row As AcShopifyStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims22330AcShopifyStoreDM = New ims22330AcShopifyStoreDM()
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
    Partial Public Class AcShopifyStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcShopifyStore As AcShopifyStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcShopifyStore = CType(Me.Table,AcShopifyStoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcShopifyStoreID() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.AcShopifyStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcShopifyStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcShopifyStoreDesc() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.AcShopifyStoreDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcShopifyStoreDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcShopifyStore.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcShopifyStore.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyURL' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyAPIKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAPIKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAPIKey' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAPIKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyAPIPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAPIPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAPIPassword' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAPIPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyAPISharedSecret() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAPISharedSecretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAPISharedSecret' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAPISharedSecretColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAddress1' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyAddress2' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCity' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCountry' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCountryCode' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCountryName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCreatedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCreatedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCreatedAt' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCreatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyUpdatedAt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyUpdatedAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyUpdatedAt' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyUpdatedAtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCustomerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCustomerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCustomerEmail' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCustomerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCurrency' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyDomain' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyEmail' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyGoogleAppsDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyGoogleAppsDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyGoogleAppsDomain' in table 'AcShopifyStore' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyGoogleAppsDomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyGoogleAppsLoginEnabled() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyGoogleAppsLoginEnabledColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyGoogleAppsLoginEnabled' in table 'AcShopifyStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyGoogleAppsLoginEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyID' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyLatitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyLatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyLatitude' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyLatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyLongitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyLongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyLongitude' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyLongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyMoneyFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyMoneyFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyMoneyFormat' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyMoneyFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyMoneyWithCurrencyFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyMoneyWithCurrencyFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyMoneyWithCurrencyFormat' in table 'AcShopifyStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyMoneyWithCurrencyFormatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

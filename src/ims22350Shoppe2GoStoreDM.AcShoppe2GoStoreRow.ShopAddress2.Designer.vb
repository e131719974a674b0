Option Strict Off
Option Explicit On

Partial Public Class ims22350Shoppe2GoStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShoppe2GoStoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcShoppe2GoStore As AcShoppe2GoStoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopAddress2' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopCity' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopPostCode' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopState() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopState' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopCountry' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopPhoneNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopPhoneNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopPhoneNumber' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopPhoneNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopFaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopFaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopFaxNumber' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopFaxNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopContactName' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopMobileNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopMobileNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopMobileNumber' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopMobileNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopEmail' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopLongitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopLongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopLongitude' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopLongitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopLatitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopLatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopLatitude' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopLatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopPosURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopPosURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopPosURL' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopPosURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcShoppe2GoStore.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoStore.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopBrandType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopBrandTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopBrandType' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopBrandTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopKeyword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopKeywordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopKeyword' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopKeywordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopDealerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopDealerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopDealerEmail' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopDealerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopDealerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopDealerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopDealerName' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopDealerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopDelivery() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopDeliveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopDelivery' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopDeliveryArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopDeliveryAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopDeliveryArea' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopDeliveryAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopSector() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopSectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopSector' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopBusinessType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopBusinessTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopBusinessType' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopBusinessTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopIndustry() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopIndustryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopIndustry' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopIndustryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyIsEnableGst() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.CompanyIsEnableGstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIsEnableGst' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.CompanyIsEnableGstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyGstEffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.CompanyGstEffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyGstEffectiveDate' in table 'AcShoppe2GoStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.CompanyGstEffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopStateName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopStateNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopStateName' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopStateNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopArea' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsProcessError() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoStore.IsProcessErrorColumn),String)
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.IsProcessErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessLog' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopOpenTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopOpenTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopOpenTime' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopOpenTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShopCloseTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.ShopCloseTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopCloseTime' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.ShopCloseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoStore.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'AcShoppe2GoStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoStore.AcStockIDShippingColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

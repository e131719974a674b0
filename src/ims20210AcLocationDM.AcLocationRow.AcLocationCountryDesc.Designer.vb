Option Strict Off
Option Explicit On

Partial Public Class ims20210AcLocationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcLocationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationCountryDesc() As String
            Get
                Return CType(Me(Me.tableAcLocation.AcLocationCountryDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.AcLocationCountryDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationDBCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationDBCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationDBCompanyName' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationDBCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsMalaysian() As String
            Get
                Return CType(Me(Me.tableAcLocation.EInvoiceIsMalaysianColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceIsMalaysianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegType() As String
            Get
                Return CType(Me(Me.tableAcLocation.EInvoiceRegTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_NRIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegNumber_NRICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_NRIC' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegNumber_NRICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_PASSPORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegNumber_PASSPORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_PASSPORT' in table 'AcLocation' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegNumber_PASSPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_BRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegNumber_BRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_BRN' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegNumber_BRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_ARMY() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegNumber_ARMYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_ARMY' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegNumber_ARMYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegSSTNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegSSTNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegTourismTaxRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber' in table 'AcLocation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegTourismTaxRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.AcEInvoiceSupplierMSICIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.AcEInvoiceSupplierMSICIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegBusinessActivityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription' in table 'AcLocation' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegBusinessActivityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceRegContactNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceRegContactNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceAddressLine0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceAddressCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.AcEInvoiceAddressStateIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.AcEInvoiceAddressStateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.AcEInvoiceAddressCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.AcEInvoiceAddressCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsEnabledTINValidation() As String
            Get
                Return CType(Me(Me.tableAcLocation.EInvoiceIsEnabledTINValidationColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceIsEnabledTINValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsEnabledAutoTINValidation() As String
            Get
                Return CType(Me(Me.tableAcLocation.EInvoiceIsEnabledAutoTINValidationColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceIsEnabledAutoTINValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsTINValidateSuccess() As String
            Get
                Return CType(Me(Me.tableAcLocation.EInvoiceIsTINValidateSuccessColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceIsTINValidateSuccessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTINValidateDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceTINValidateDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateDateTime' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceTINValidateDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTINValidateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceTINValidateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateBy' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceTINValidateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTINValidateRequestBody() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceTINValidateRequestBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateRequestBody' in table 'AcLocation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceTINValidateRequestBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTINValidateResponseBody() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceTINValidateResponseBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateResponseBody' in table 'AcLocation' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceTINValidateResponseBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTINValidateResponseStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceTINValidateResponseStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateResponseStatus' in table 'AcLocation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceTINValidateResponseStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTINValidateProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceTINValidateProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateProcessLog' in table 'AcLocation' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceTINValidateProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.AcEInvoiceAddressStateDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.AcEInvoiceAddressStateDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.AcEInvoiceSupplierMSICDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICDesc' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.AcEInvoiceSupplierMSICDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsEnableSelfServicePortal() As String
            Get
                Return CType(Me(Me.tableAcLocation.EInvoiceIsEnableSelfServicePortalColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceIsEnableSelfServicePortalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSelfServicePortalUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceSelfServicePortalUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSelfServicePortalUrl' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceSelfServicePortalUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTELBEBEXTenantID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.EInvoiceTELBEBEXTenantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTELBEBEXTenantID' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.EInvoiceTELBEBEXTenantIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

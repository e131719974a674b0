Option Strict Off
Option Explicit On

Partial Public Class ims21550AcSupplierDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupplierRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceRegNumber_ARMY() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegNumber_ARMYColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_ARMY' in table 'AcSupplier' is DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceRegNumber_ARMYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceRegSSTNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegSSTNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceRegSSTNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceRegTourismTaxRegNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegTourismTaxRegNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber' in table 'AcSupplier' "& _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceRegTourismTaxRegNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceRegEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceRegEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceSupplierMSICID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.AcEInvoiceSupplierMSICIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID' in table 'AcSupplier' is DBNul"& _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.AcEInvoiceSupplierMSICIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceRegBusinessActivityDescription() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegBusinessActivityDescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription' in table 'AcSupp"& _
                            "lier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceRegBusinessActivityDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceRegContactNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceRegContactNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber' in table 'AcSupplier' is DBNul"& _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceRegContactNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceAddressLine0() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceAddressLine0Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceAddressLine0Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceAddressLine1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceAddressLine1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceAddressLine1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceAddressLine2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceAddressLine2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceAddressLine2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceAddressPostalZone() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceAddressPostalZoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone' in table 'AcSupplier' is DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceAddressPostalZoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceAddressCityName() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceAddressCityNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName' in table 'AcSupplier' is DBNull"& _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceAddressCityNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceAddressStateID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.AcEInvoiceAddressStateIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID' in table 'AcSupplier' is DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.AcEInvoiceAddressStateIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceAddressCountryID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.AcEInvoiceAddressCountryIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID' in table 'AcSupplier' is DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.AcEInvoiceAddressCountryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceIsEnabledTINValidation() As String
            Get
                Return CType(Me(Me.tableAcSupplier.EInvoiceIsEnabledTINValidationColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceIsEnabledTINValidationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceIsEnabledAutoTINValidation() As String
            Get
                Return CType(Me(Me.tableAcSupplier.EInvoiceIsEnabledAutoTINValidationColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceIsEnabledAutoTINValidationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceIsTINValidateSuccess() As String
            Get
                Return CType(Me(Me.tableAcSupplier.EInvoiceIsTINValidateSuccessColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceIsTINValidateSuccessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceTINValidateDateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceTINValidateDateTimeColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateDateTime' in table 'AcSupplier' is DB"& _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupplier.EInvoiceTINValidateDateTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceTINValidateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceTINValidateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateBy' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceTINValidateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceTINValidateRequestBody() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceTINValidateRequestBodyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateRequestBody' in table 'AcSupplier' is "& _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceTINValidateRequestBodyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceTINValidateResponseBody() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceTINValidateResponseBodyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateResponseBody' in table 'AcSupplier' is "& _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceTINValidateResponseBodyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceTINValidateResponseStatus() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceTINValidateResponseStatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateResponseStatus' in table 'AcSupplier' i"& _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceTINValidateResponseStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceTINValidateProcessLog() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoiceTINValidateProcessLogColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceTINValidateProcessLog' in table 'AcSupplier' is DB"& _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceTINValidateProcessLogColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceAddressStateDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.AcEInvoiceAddressStateDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateDesc' in table 'AcSupplier' is DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.AcEInvoiceAddressStateDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceSupplierMSICDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.AcEInvoiceSupplierMSICDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICDesc' in table 'AcSupplier' is DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.AcEInvoiceSupplierMSICDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceIsSelfBilledSupplier() As String
            Get
                Return CType(Me(Me.tableAcSupplier.EInvoiceIsSelfBilledSupplierColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoiceIsSelfBilledSupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoicePeppolReceiverID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.EInvoicePeppolReceiverIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePeppolReceiverID' in table 'AcSupplier' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.EInvoicePeppolReceiverIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceItemClassificationID() As String
            Get
                Return CType(Me(Me.tableAcSupplier.AcEInvoiceItemClassificationIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.AcEInvoiceItemClassificationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcEInvoiceItemClassificationDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupplier.AcEInvoiceItemClassificationDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemClassificationDesc' in table 'AcSupplier' is "& _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.AcEInvoiceItemClassificationDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsStockDepartmentControl() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsStockDepartmentControlColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.IsStockDepartmentControlColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsAllowGRRWithoutPO() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsAllowGRRWithoutPOColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.IsAllowGRRWithoutPOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsAllowGRNItemWithoutPO() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsAllowGRNItemWithoutPOColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.IsAllowGRNItemWithoutPOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsAllowGRNQuantityOverPO() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsAllowGRNQuantityOverPOColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.IsAllowGRNQuantityOverPOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsAllowPOWithoutCheckoutGRA() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsAllowPOWithoutCheckoutGRAColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.IsAllowPOWithoutCheckoutGRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsAllowGoodsReturnNote() As String
            Get
                Return CType(Me(Me.tableAcSupplier.IsAllowGoodsReturnNoteColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupplier.IsAllowGoodsReturnNoteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBillingAddress1Null() As Boolean
            Return Me.IsNull(Me.tableAcSupplier.BillingAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBillingAddress1Null()
            Me(Me.tableAcSupplier.BillingAddress1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBillingAddress2Null() As Boolean
            Return Me.IsNull(Me.tableAcSupplier.BillingAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBillingAddress2Null()
            Me(Me.tableAcSupplier.BillingAddress2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBillingAddress3Null() As Boolean
            Return Me.IsNull(Me.tableAcSupplier.BillingAddress3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBillingAddress3Null()
            Me(Me.tableAcSupplier.BillingAddress3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBillingAddress4Null() As Boolean
            Return Me.IsNull(Me.tableAcSupplier.BillingAddress4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBillingAddress4Null()
            Me(Me.tableAcSupplier.BillingAddress4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBillingTel1Null() As Boolean
            Return Me.IsNull(Me.tableAcSupplier.BillingTel1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBillingTel1Null()
            Me(Me.tableAcSupplier.BillingTel1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBillingTel2Null() As Boolean
            Return Me.IsNull(Me.tableAcSupplier.BillingTel2Column)
        End Function

    End Class

End Class

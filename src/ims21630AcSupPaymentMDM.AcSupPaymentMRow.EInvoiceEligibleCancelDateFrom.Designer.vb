Partial Public Class ims21630AcSupPaymentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceEligibleCancelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateFrom' in table 'AcSupPaymentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceEligibleCancelDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceEligibleCancelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateTo' in table 'AcSupPaymentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceEligibleCancelDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsConsolidatedEInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.IsConsolidatedEInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConsolidatedEInvoice' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.IsConsolidatedEInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber_Consolidated() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceDocumentNumber_ConsolidatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber_Consolidated' in table 'AcSupPaymentM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceDocumentNumber_ConsolidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Supplier' in table 'AcSupPaymentM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Buyer' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegTIN_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Supplier' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegTIN_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Supplier' in table 'AcSupPaymentM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceSupplierRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierRegType' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceSupplierRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegSSTNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Supplier' in table 'AcSupPaymentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegSSTNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegTourismTaxRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber_Supplier' in table 'AcSupPayment"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegTourismTaxRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegEmail_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Supplier' in table 'AcSupPaymentM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegEmail_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceSupplierMSICID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID_Supplier' in table 'AcSupPaymentM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceSupplierMSICID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegBusinessActivityDescription_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription_Supplier' in table 'AcSup"& _ 
                            "PaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegBusinessActivityDescription_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegTIN_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Buyer' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegTIN_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Buyer' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBuyerRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceBuyerRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBuyerRegType' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceBuyerRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegSSTNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Buyer' in table 'AcSupPaymentM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegSSTNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceRegEmail_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Buyer' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceRegEmail_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressLine0_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0_Supplier' in table 'AcSupPaymentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressLine0_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressLine1_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Supplier' in table 'AcSupPaymentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressLine1_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressLine2_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Supplier' in table 'AcSupPaymentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressLine2_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressPostalZone_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Supplier' in table 'AcSupPaymentM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressPostalZone_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressCityName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Supplier' in table 'AcSupPaymentM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressCityName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Supplier' in table 'AcSupPaymentM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceAddressCountryID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Supplier' in table 'AcSupPaymentM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceAddressCountryID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressLine0_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0_Buyer' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressLine0_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressLine1_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Buyer' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressLine1_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressLine2_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Buyer' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressLine2_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressPostalZone_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Buyer' in table 'AcSupPaymentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressPostalZone_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.EInvoiceAddressCityName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Buyer' in table 'AcSupPaymentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EInvoiceAddressCityName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Buyer' in table 'AcSupPaymentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceAddressStateID_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.AcEInvoiceAddressCountryID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Buyer' in table 'AcSupPaymentM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcEInvoiceAddressCountryID_BuyerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegTIN_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Supplier' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegTIN_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Supplier' in table 'AcSupInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceSupplierRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierRegType' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceSupplierRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegSSTNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Supplier' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegSSTNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegTourismTaxRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber_Supplier' in table 'AcSupInvoice"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegTourismTaxRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegEmail_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Supplier' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegEmail_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceSupplierMSICID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID_Supplier' in table 'AcSupInvoiceM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceSupplierMSICID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegBusinessActivityDescription_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription_Supplier' in table 'AcSup"& _ 
                            "InvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegBusinessActivityDescription_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegTIN_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Buyer' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegTIN_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Buyer' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBuyerRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceBuyerRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBuyerRegType' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceBuyerRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegSSTNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Buyer' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegSSTNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegEmail_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Buyer' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegEmail_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine0_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0_Supplier' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine0_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine1_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Supplier' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine1_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine2_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Supplier' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine2_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressPostalZone_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Supplier' in table 'AcSupInvoiceM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressPostalZone_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressCityName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Supplier' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressCityName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Supplier' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressCountryID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Supplier' in table 'AcSupInvoiceM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressCountryID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine0_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0_Buyer' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine0_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine1_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine1_Buyer' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine1_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine2_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine2_Buyer' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressLine2_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressPostalZone_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressPostalZone_Buyer' in table 'AcSupInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressPostalZone_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceAddressCityName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressCityName_Buyer' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceAddressCityName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_Buyer' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressStateID_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressCountryID_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_Buyer' in table 'AcSupInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceAddressCountryID_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegContactNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber_Supplier' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegContactNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegContactNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber_Buyer' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegContactNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceVersion' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentTypeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentTypeID' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDocumentNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDocumentNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationUUID_Original() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceValidationUUID_OriginalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationUUID_Original' in table 'AcSupInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceValidationUUID_OriginalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

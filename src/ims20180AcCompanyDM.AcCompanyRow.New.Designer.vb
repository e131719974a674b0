Partial Public Class ims20180AcCompanyDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCompany = CType(Me.Table,AcCompanyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCompany.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompany.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcCompany.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcCompany.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.RegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationNo' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.RegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxGstRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.TaxGstRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxGstRegistrationNo' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.TaxGstRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                Return CType(Me(Me.tableAcCompany.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompany.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.Address3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address3' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.Address3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.Address4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address4' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.Address4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.ReportHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportHeader' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.ReportHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcCompany.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompany.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyDesc() As String
            Get
                Return CType(Me(Me.tableAcCompany.AcCurrencyDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCompany.AcCurrencyDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSICCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.MSICCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSICCode' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.MSICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxSVTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.TaxSVTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxSVTRegistrationNo' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.TaxSVTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxSLTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.TaxSLTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxSLTRegistrationNo' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.TaxSLTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsMalaysian() As String
            Get
                Return CType(Me(Me.tableAcCompany.EInvoiceIsMalaysianColumn),String)
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceIsMalaysianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegType() As String
            Get
                Return CType(Me(Me.tableAcCompany.EInvoiceRegTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_NRIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegNumber_NRICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_NRIC' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegNumber_NRICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_PASSPORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegNumber_PASSPORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_PASSPORT' in table 'AcCompany' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegNumber_PASSPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_BRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegNumber_BRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_BRN' in table 'AcCompany' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegNumber_BRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_ARMY() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegNumber_ARMYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_ARMY' in table 'AcCompany' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegNumber_ARMYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegSSTNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber' in table 'AcCompany' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegSSTNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegTourismTaxRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber' in table 'AcCompany' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegTourismTaxRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.AcEInvoiceSupplierMSICIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.AcEInvoiceSupplierMSICIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegBusinessActivityDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegBusinessActivityDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceRegContactNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegContactNumber' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceRegContactNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompany.EInvoiceAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAddressLine0' in table 'AcCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompany.EInvoiceAddressLine0Column) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSenderID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolSenderIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSenderID' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolSenderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSubmissionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolSubmissionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSubmissionType' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolSubmissionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceValidationQRImg() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.EInvoiceValidationQRImgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceValidationQRImg' in table 'AcCusInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.EInvoiceValidationQRImgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolPaymentTNC_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolPaymentTNC_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPaymentTNC_Supplier' in table 'AcCusInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolPaymentTNC_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolInvoiceReferenceID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolInvoiceReferenceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoiceReferenceID' in table 'AcCusInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolInvoiceReferenceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceCurrencyID_Invoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.AcEInvoiceCurrencyID_InvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID_Invoice' in table 'AcCusInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.AcEInvoiceCurrencyID_InvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceCurrencyID_Tax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.AcEInvoiceCurrencyID_TaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceCurrencyID_Tax' in table 'AcCusInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.AcEInvoiceCurrencyID_TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolInvoicePaymentDueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolInvoicePaymentDueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoicePaymentDueDate' in table 'AcCusInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolInvoicePaymentDueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPeppolBillingFrequencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.AcPeppolBillingFrequencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolBillingFrequencyID' in table 'AcCusInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.AcPeppolBillingFrequencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolInvoiceNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolInvoiceNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolInvoiceNote' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolInvoiceNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolPurchaseOrderReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolPurchaseOrderReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPurchaseOrderReference' in table 'AcCusInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolPurchaseOrderReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSupplierBankAccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolSupplierBankAccountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSupplierBankAccountName' in table 'AcCusInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolSupplierBankAccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolOtherDetailsReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolOtherDetailsReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolOtherDetailsReason' in table 'AcCusInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolOtherDetailsReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolFileSourceSystem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolFileSourceSystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolFileSourceSystem' in table 'AcCusInvoiceM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolFileSourceSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField1' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField2' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField3' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField4' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField5' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField6' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField7' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField8' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField9' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolReserveField10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolReserveField10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolReserveField10' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolReserveField10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSubmissionCallbackUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolSubmissionCallbackUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSubmissionCallbackUrl' in table 'AcCusInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolSubmissionCallbackUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPeppolTransactionDID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.AcPeppolTransactionDIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPeppolTransactionDID' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.AcPeppolTransactionDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolOriginalInvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolOriginalInvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolOriginalInvoiceNo' in table 'AcCusInvoiceM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolOriginalInvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSellerItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolSellerItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSellerItemName' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolSellerItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolSellerItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolSellerItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolSellerItemID' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolSellerItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolPurchaseOrderLineReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.PeppolPurchaseOrderLineReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeppolPurchaseOrderLineReference' in table 'AcCusInvoiceM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.PeppolPurchaseOrderLineReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceItemTotalIncludingTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.EInvoiceItemTotalIncludingTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceItemTotalIncludingTax' in table 'AcCusInvoiceM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.EInvoiceItemTotalIncludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWSVehicleModelID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.AcWSVehicleModelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcWSVehicleModelID' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.AcWSVehicleModelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWSVehicleModelDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusInvoiceM.AcWSVehicleModelDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcWSVehicleModelDesc' in table 'AcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusInvoiceM.AcWSVehicleModelDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentDiscountTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceM.DocumentDiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentDiscountTypeNull()
            Me(Me.tableAcCusInvoiceM.DocumentDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceM.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcCusInvoiceM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupCreditNoteMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code, so
        ''' a failing cast shows up at the caller's line, not here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxAmountPerTaxType() As Decimal
            Get
                ' The tax and total amounts use a bare Decimal cast with no DBNull guard. A DBNull
                ' cell throws a plain InvalidCastException here, not the StrongTypingException the
                ' optional fields raise, so these columns must hold a value in every row that is
                ' read.
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentTaxAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentTaxAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTotalTaxableAmountPerTaxType() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxExemptionDetails() As String
            Get
                ' The Try covers only the cast. A DBNull cell makes the String conversion fail,
                ' and the catch rethrows that as a StrongTypingException naming the column, with
                ' the original exception kept as the inner one.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals only for line length. If the column
                    ' is renamed, the name in this text must change with it, or the error will
                    ' name the old column.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentTaxExemptionDetails' in table 'AcSupCreditNote"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter adds no checks of its own. The DataRow indexer's type conversion and
                ' the table's column and constraint checks decide what is accepted.
                Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentAmountExemptedFromTax() As Decimal
            Get
                ' Same unguarded Decimal read as the other amounts: an empty cell raises
                ' InvalidCastException to the caller.
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceTotalExcludingTax through EInvoiceRoundingAmount are separate columns. Nothing
        ''' here computes one from another or checks that they agree, so any total that depends on
        ''' the others must be set by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalIncludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceTotalIncludingTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceTotalIncludingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceTotalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceTotalNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceTotalDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceTotalDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceTotalFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceTotalFeeChargeAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceTotalTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceTotalTaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalPayableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceTotalPayableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceTotalPayableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRoundingAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRoundingAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRoundingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeID() As String
            Get
                ' Optional string: an empty cell throws StrongTypingException. Where absence is
                ' normal, test the cell for DBNull before reading, so the empty case does not take
                ' the exception path.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoicePaymentModeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeID' in table 'AcSupCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoicePaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierBankAccountNumber() As String
            Get
                ' Bank account number is held as a String, so leading zeros and separators are
                ' kept exactly as written.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceSupplierBankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierBankAccountNumber' in table 'AcSupCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceSupplierBankAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePaymentTerms() As String
            Get
                ' Payment terms follow the same wrapped-DBNull rule as the other optional strings.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoicePaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePaymentTerms' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoicePaymentTermsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the prepayment date, time and reference beside it, the prepayment amount has no
        ''' DBNull guard. An empty amount surfaces as InvalidCastException, not
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDate() As Date
            Get
                ' Date is a value type, so there is no Nothing to return for an empty cell. The
                ' cast fails, and callers see the wrapped StrongTypingException.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDate' in table 'AcSupCreditNoteM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDateTime() As Date
            Get
                ' EInvoicePrePaymentDateTime is a separate column from EInvoicePrePaymentDate. The
                ' two are read and written independently, and nothing here keeps them in step.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDateTime' in table 'AcSupCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentReferenceNumber() As String
            Get
                ' The prepayment reference is read independently of the prepayment amount and
                ' dates. A row may hold any mix of them, and each getter fails only on its own
                ' empty column.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentReferenceNumber' in table 'AcSupCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoicePrePaymentReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillReferenceNumber() As String
            Get
                ' Bill reference number uses the same wrapped-DBNull rule.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceBillReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillReferenceNumber' in table 'AcSupCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceBillReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsShippingRecipientApplicable() As String
            Get
                ' This String getter has no Try. CType of DBNull to String throws
                ' InvalidCastException, and here it reaches the caller unwrapped. This flag must
                ' therefore hold a value in every row that is read.
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceIsShippingRecipientApplicableColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceIsShippingRecipientApplicableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsBillingSameAsShipping() As String
            Get
                ' Same unwrapped failure on DBNull as the flag above. Any string the column
                ' accepts is returned as stored; nothing here limits it to a fixed set of flag
                ' values.
                Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceIsBillingSameAsShippingColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceIsBillingSameAsShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientName() As String
            Get
                ' Each shipping recipient field raises StrongTypingException on its own column
                ' when empty. None of them looks at EInvoiceIsShippingRecipientApplicable, so an
                ' empty name reads as an error whatever that flag holds.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientName' in table 'AcSupCreditNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine0() As String
            Get
                ' Address lines are numbered from 0, so Line0 is the first line, not a header or a
                ' count.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine0' in table 'AcSupCreditNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressLine0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine1' in table 'AcSupCreditNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine2' in table 'AcSupCreditNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressPostalZone() As String
            Get
                Try 
                    ' The postal zone is a String, so leading zeros and letters are kept as
                    ' stored.
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressPostalZone' in table 'AcSupCredit"& _ 
                            "NoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressCityName' in table 'AcSupCreditN"& _ 
                            "oteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientAddressCityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_ShippingRecipient() As String
            Get
                ' State and country hold ID strings. The getter returns the stored ID as is and
                ' does not resolve it to a name.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressStateID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_ShippingRecipient' in table 'AcSupCredi"& _ 
                            "tNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressStateID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressCountryID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_ShippingRecipient' in table 'AcSupCre"& _ 
                            "ditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceAddressCountryID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientTIN() As String
            Get
                ' The recipient TIN and the registration number and type below are three
                ' independent columns. Setting one does not fill or clear the others.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientTIN' in table 'AcSupCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegNumber' in table 'AcSupCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientRegNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegType() As String
            Get
                ' The registration type is stored apart from the number it describes. A number
                ' with an empty type still reads without error, and the type getter alone throws.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegType' in table 'AcSupCreditNoteM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceShippingRecipientRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormReferenceNumber() As String
            Get
                ' The customs and trade references from here on are optional strings with the same
                ' wrapped-DBNull rule. Reading one never falls back to another.
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceCustomsFormReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormReferenceNumber' in table 'AcSupCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceCustomsFormReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIncoterms() As String
            Get
                Try 
                    ' Incoterms is stored as a String and returned exactly as stored.
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceIncotermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIncoterms' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceIncotermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFreeTradeAgreement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceFreeTradeAgreementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceFreeTradeAgreement' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceFreeTradeAgreementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAuthorisationNumberForCertifiedExporter() As String
            Get
                Try 
                    ' The certified exporter authorisation number is independent of
                    ' EInvoiceFreeTradeAgreement. Either may be empty while the other is set.
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceAuthorisationNumberForCertifiedExporterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceAuthorisationNumberForCertifiedExporter' in table 'AcSup"& _ 
                            "CreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceAuthorisationNumberForCertifiedExporterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormNo2ReferenceNumber() As String
            Get
                Try 
                    ' EInvoiceCustomsFormNo2ReferenceNumber is a different column from
                    ' EInvoiceCustomsFormReferenceNumber. An empty value here throws even when the
                    ' first customs reference is filled.
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceCustomsFormNo2ReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormNo2ReferenceNumber' in table 'AcSupCreditNote"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceCustomsFormNo2ReferenceNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

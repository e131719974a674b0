' Exposes one row of the AcCusAdjustmentM table, inside the ims21990AcCusAdjustmentMDM DataSet, as
' typed properties for e-invoice dates, decimal amounts and text fields. Each property reads and
' writes its own cell through the DataRow indexer. The cell is keyed by a DataColumn object taken
' from the tableAcCusAdjustmentM field, so every member depends on that field being set. Getters
' convert the stored Object to the property type. Most Date and String getters wrap that
' conversion in Try, so a DBNull cell raises StrongTypingException naming the column and table.
' The Decimal getters and two String getters let the raw InvalidCastException escape. Setters
' write straight through with no checks of their own, so conversion and constraint checks fall to
' the DataRow and DataColumn.
Partial Public Class ims21990AcCusAdjustmentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusAdjustmentMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The debugger steps over this property. The getter converts the cell from Object to Date,
        ''' and a DBNull cell is the case that cannot convert. Callers that may meet an empty cell
        ''' must catch StrongTypingException or avoid reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillingPeriodEndDate() As Date
            Get
                ' Only InvalidCastException is caught. Other failures from the indexer, such as
                ' reading a deleted row, pass through unwrapped with their own exception type.
                Try 
                    ' CType from Object goes through the VB runtime conversion helpers. A boxed
                    ' Date comes back unchanged, while DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceBillingPeriodEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is passed as InnerException, so the stack of the
                    ' failed conversion stays available behind the friendlier message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillingPeriodEndDate' in table 'AcCusAdjustmentM' is " &  _
                            "DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer, which fires the table's
                ' column-changing and column-changed events. It stores the value in the current
                ' version, or in the proposed version during an edit. An Unchanged row becomes
                ' Modified, while an Added row stays Added.
                Me(Me.tableAcCusAdjustmentM.EInvoiceBillingPeriodEndDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType of a DBNull cell to String throws rather than giving Nothing or an empty string,
        ''' and the Try turns that into StrongTypingException. Stored text, including an empty
        ''' string, is returned as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceItemTaxTypeID_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.AcEInvoiceItemTaxTypeID_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The two literals join into a single sentence, and the break falls inside the
                    ' quoted table name. When editing either half, keep the closing quote and the
                    ' space before "is" so that the joined message still reads correctly.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceItemTaxTypeID_Document' in table 'AcCusAdjustmentM" & _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' No trimming, casing or lookup happens here. If the column carries a MaxLength,
                ' the DataColumn enforces it when the value is stored, and a longer string makes
                ' the indexer throw.
                Me(Me.tableAcCusAdjustmentM.AcEInvoiceItemTaxTypeID_DocumentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the wrapped Date and String getters, this one has no Try. A DBNull cell throws
        ''' InvalidCastException directly, with no column name in the message, so catch that type
        ''' rather than StrongTypingException when reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxAmountPerTaxType() As Decimal
            Get
                ' A cell holding 15.00D converts back to 15.00 with its scale kept. A freshly
                ' created row holds the column's DefaultValue, which is DBNull unless the column
                ' sets another, so reading before any assignment throws.
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentTaxAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed and handed to the indexer, which converts it to the
                ' column's DataType if the two differ.
                Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentTaxAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes only this column. Nothing here checks it against the per-tax-type tax
        ''' amount or any line-level figures.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTotalTaxableAmountPerTaxType() As Decimal
            Get
                ' Same conversion as the other Decimal getters: any stored value the runtime can
                ' convert to Decimal is returned, and only DBNull throws here.
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentTotalTaxableAmountPerTaxTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read. Empty text and whitespace are valid stored values and come back
        ''' unchanged; only DBNull triggers the exception below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentTaxExemptionDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentTaxExemptionDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, so a log line identifies
                    ' the failing cell without a stack trace.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentTaxExemptionDetails' in table 'AcCusAdjustmen"& _ 
                            "tM' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter applies no length rule or format of its own, so any rule must be
                ' enforced by the caller or by the column definition.
                Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentTaxExemptionDetailsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal without null handling. A row whose cell was never assigned throws
        ''' InvalidCastException on read, so set the value before any code reads it back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentAmountExemptedFromTax() As Decimal
            Get
                ' The value is returned as stored. Zero is a normal result here and is not used to
                ' mean an empty cell.
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentAmountExemptedFromTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceDocumentAmountExemptedFromTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each totals property reads its own cell only, and no setter recomputes another. For
        ''' example, setting EInvoiceTotalExcludingTax to 100 and EInvoiceTotalTaxAmount to 6 leaves
        ''' EInvoiceTotalIncludingTax at whatever it held until it is set separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalExcludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceTotalExcludingTaxColumn),Decimal)
            End Get
            Set
                ' Writing this value does not touch the including-tax, net or payable totals, so
                ' callers that change one total must update the related ones themselves.
                Me(Me.tableAcCusAdjustmentM.EInvoiceTotalExcludingTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the excluding-tax and tax-amount cells. Any relation between the three,
        ''' such as 100 plus 6 giving 106, holds only if the caller keeps it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalIncludingTax() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceTotalIncludingTaxColumn),Decimal)
            End Get
            Set
                ' The stored value keeps the caller's precision. Nothing is rounded on the way in;
                ' any rounding difference lives in its own cell, read by EInvoiceRoundingAmount.
                Me(Me.tableAcCusAdjustmentM.EInvoiceTotalIncludingTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read with no Try, so DBNull surfaces as InvalidCastException without the column
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceTotalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceTotalNetAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Discount is stored as given, with no sign rule. Whether 5 or -5 lowers a total depends
        ''' entirely on the code that combines these cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceTotalDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceTotalDiscountValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the discount cell: a plain read and write with no link to any other
        ''' amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalFeeChargeAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceTotalFeeChargeAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceTotalFeeChargeAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the document-level tax total. It is separate from
        ''' EInvoiceDocumentTaxAmountPerTaxType, and this class never adds up per-type amounts into
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalTaxAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceTotalTaxAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceTotalTaxAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Payable amount is held in its own cell and not derived from the including-tax,
        ''' pre-payment or rounding cells here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceTotalPayableAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceTotalPayableAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceTotalPayableAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Negative and positive values pass through unchanged in both directions. No range check
        ''' exists here, so a rounding of -0.02 and one of 0.02 are both accepted as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRoundingAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceRoundingAmountColumn),Decimal)
            End Get
            Set
                ' As with every setter in this class, the assignment may raise column-change
                ' events. Handlers on the table can therefore react to, or reject, the new value.
                Me(Me.tableAcCusAdjustmentM.EInvoiceRoundingAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read of an ID value. The text is returned without any check that it
        ''' matches an entry elsewhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoicePaymentModeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.AcEInvoicePaymentModeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The literal is split just inside the word DBNull. Joined, the message ends
                    ' "is DBNull.", so keep both pieces together when editing.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoicePaymentModeID' in table 'AcCusAdjustmentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.AcEInvoicePaymentModeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as String, so the value is returned exactly as stored, with no numeric parsing or
        ''' format check in either direction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierBankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceSupplierBankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierBankAccountNumber' in table 'AcCusAdjustmentM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceSupplierBankAccountNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text returned as stored. An empty string is a valid value, distinct from DBNull,
        ''' which throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePaymentTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoicePaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePaymentTerms' in table 'AcCusAdjustmentM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoicePaymentTermsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal with no null handling, unlike the neighbouring pre-payment date and reference
        ''' properties, which are wrapped. An unset pre-payment amount therefore throws
        ''' InvalidCastException, not StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is typed Date, which always carries a time of day. Nothing here truncates
        ''' the time, so comparing this value with EInvoicePrePaymentDateTime needs the caller to
        ''' decide how to treat the time part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDate' in table 'AcCusAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of EInvoicePrePaymentDate: setting one never updates the other, so the two
        ''' cells can disagree unless the caller writes both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentDateTime' in table 'AcCusAdjustmentM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentDateTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read. DBNull becomes StrongTypingException, while any stored text,
        ''' including an empty string, is returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoicePrePaymentReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoicePrePaymentReferenceNumber' in table 'AcCusAdjustmentM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoicePrePaymentReferenceNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped pattern as the other reference-number properties. The column, not this
        ''' property, decides whether duplicates across rows are allowed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBillReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceBillReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBillReferenceNumber' in table 'AcCusAdjustmentM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceBillReferenceNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named like a yes/no question but typed String, with no Try. DBNull throws a bare
        ''' InvalidCastException, and any text is accepted on write, so callers must agree on the
        ''' exact values used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsShippingRecipientApplicable() As String
            Get
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceIsShippingRecipientApplicableColumn),String)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceIsShippingRecipientApplicableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as EInvoiceIsShippingRecipientApplicable. Setting it does not copy or clear
        ''' any shipping-recipient cells, so those must be kept in step by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsBillingSameAsShipping() As String
            Get
                ' No Try here, so unlike most String getters in this class, a DBNull cell surfaces
                ' as a bare InvalidCastException.
                Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceIsBillingSameAsShippingColumn),String)
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceIsBillingSameAsShippingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of the shipping-recipient fields, which are all wrapped String reads. Each one
        ''' throws StrongTypingException separately, so reading a half-filled address fails at the
        ''' first empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientName' in table 'AcCusAdjustmentM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address lines are numbered from 0. This property and the Line1 and Line2 properties are
        ''' three independent cells with no joining or splitting between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressLine0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine0' in table 'AcCusAdjustme"& _ 
                            "ntM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressLine0Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads only its own cell; an empty Line0 does not shift Line1 up or change what this
        ''' property returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine1' in table 'AcCusAdjustme"& _ 
                            "ntM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressLine1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent cell, like the other address lines; the setter writes only this line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressLine2' in table 'AcCusAdjustme"& _ 
                            "ntM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressLine2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so the value is returned exactly as stored; no numeric parsing or length
        ''' check happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressPostalZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressPostalZone' in table 'AcCusAdju"& _ 
                            "stmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressPostalZoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read; the city name is neither normalised nor checked against the state
        ''' or country IDs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressCityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientAddressCityName' in table 'AcCusAdjust"& _ 
                            "mentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientAddressCityNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ID text for the recipient's state, read and written as plain String. No lookup or
        ''' validation against another table happens in this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.AcEInvoiceAddressStateID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressStateID_ShippingRecipient' in table 'AcCusAdju"& _ 
                            "stmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.AcEInvoiceAddressStateID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with the state ID above, but the two cells are not cross-checked here, so the
        ''' caller must keep them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID_ShippingRecipient() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.AcEInvoiceAddressCountryID_ShippingRecipientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceAddressCountryID_ShippingRecipient' in table 'AcCusAdj"& _ 
                            "ustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.AcEInvoiceAddressCountryID_ShippingRecipientColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is read and written as the raw string, with no check of its format.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientTIN' in table 'AcCusAdjustmentM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientTINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped String pattern. This property is not linked to
        ''' EInvoiceShippingRecipientRegType, so setting one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientRegNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegNumber' in table 'AcCusAdjustmentM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientRegNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type cell is separate from the number cell. Clearing or changing the number here
        ''' never changes the type, and changing the type never changes the number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceShippingRecipientRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceShippingRecipientRegType' in table 'AcCusAdjustmentM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceShippingRecipientRegTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read of a reference value, returned unchanged, with DBNull reported as
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceCustomsFormReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceCustomsFormReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceCustomsFormReferenceNumber' in table 'AcCusAdjustmentM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceCustomsFormReferenceNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String read. The value is returned as stored, without checking it against any
        ''' list of allowed codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIncoterms() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceIncotermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This message fits in one literal, unlike most of its neighbours, but it
                    ' keeps the same wording so that logs stay uniform across columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceIncoterms' in table 'AcCusAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusAdjustmentM.EInvoiceIncotermsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of the row class, following the same wrapped String pattern: stored text
        ''' is returned as it is, and DBNull becomes StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceFreeTradeAgreement() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusAdjustmentM.EInvoiceFreeTradeAgreementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceFreeTradeAgreement' in table 'AcCusAdjustmentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Plain write through the indexer. As with the other setters, the row's state and
                ' the table's column-change events are handled by the DataRow, not here.
                Me(Me.tableAcCusAdjustmentM.EInvoiceFreeTradeAgreementColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

' Gives typed, column-by-column access to one row of the AcPeppolStore table inside the
' ims25690AcPeppolStoreDM DataSet. Every property finds its DataColumn through the row's
' tableAcPeppolStore reference and reads or writes the underlying DataRow slot with the indexer.
' The DataRow therefore keeps the value, its versions and its change state, and the properties
' hold no state of their own. Getters cast the stored Object to the property type, and all but
' AcCompanyID turn a failed cast, which is what a DBNull cell produces, into a
' StrongTypingException naming the column. Setters pass the value straight to the indexer, so
' validation is left to the table's column definitions.
Option Strict Off
Option Explicit On


Partial Public Class ims25690AcPeppolStoreDM
    Inherits DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPeppolStoreRow
        Inherits DataRow
        
        ''' <summary>
        ''' PeppolTenantId is the only Guid property, and Guid is a value type, so the getter can
        ''' never return Nothing. A DBNull cell can only surface as an exception, so callers that
        ''' may meet an empty tenant id should test the row's IsNull against PeppolTenantIdColumn
        ''' before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeppolTenantId() As System.Guid
            Get
                ' The indexer reads the Default version, which is the proposed value while the row
                ' is inside BeginEdit and the current value otherwise, so a value set during an
                ' edit is read back here before EndEdit.
                Try 
                    ' CType unboxes the stored Object, and DBNull.Value cannot become a Guid, so
                    ' an empty cell raises InvalidCastException for the Catch below to translate.
                    Return CType(Me(Me.tableAcPeppolStore.PeppolTenantIdColumn),System.Guid)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught, and it is kept as the inner exception.
                    ' Errors from the indexer itself, such as reading a deleted row's data, pass
                    ' through unchanged.
                    Throw New StrongTypingException("The value for column 'PeppolTenantId' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row attached to a table, writing through the indexer moves an Unchanged row
                ' to Modified and raises the table's column-changing events, so a later update
                ' pass sees the change.
                Me(Me.tableAcPeppolStore.PeppolTenantIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DebuggerNonUserCode attribute lets the debugger step over these accessors under Just
        ''' My Code, so a StrongTypingException from this getter appears at the caller's line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerOnboardResponseSequenceNo() As String
            Get
                Try 
                    ' For String properties, CType applies the Visual Basic conversion rules, so a
                    ' non-string value in the cell is converted (an Integer 42 comes back as "42")
                    ' and only DBNull fails.
                    Return CType(Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseSequenceNoColumn),String)
                Catch e As InvalidCastException
                    ' The message is split into literals joined with &, and the joined text reads
                    ' "...in table 'AcPeppolStore' is DBNull.", so renaming the column means
                    ' editing the first piece.
                    Throw New StrongTypingException("The value for column 'TaxpayerOnboardResponseSequenceNo' in table 'AcPeppolStore' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning "" stores an empty string, not DBNull, so a later get returns ""
                ' instead of throwing. Clearing the cell needs a direct write of DBNull.Value
                ' through the row's indexer, because this String parameter cannot carry it.
                Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseSequenceNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Trace for an empty cell: Me(column) returns DBNull.Value, CType raises
        ''' InvalidCastException, and the Catch rethrows it as a StrongTypingException whose message
        ''' names 'TaxpayerOnboardResponseDesc'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerOnboardResponseDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseDescColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxpayerOnboardResponseDesc' in table 'AcPeppolStore' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Each setter writes only its own column, so storing a description leaves the
                ' sequence number, parameters and code columns of the same response as they were.
                ' Recording a full response means setting each one.
                Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxpayerOnboardResponseParams is held as one string, and any structure inside it is
        ''' neither parsed nor checked by this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerOnboardResponseParams() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseParamsColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxpayerOnboardResponseParams' in table 'AcPeppolStore' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseParamsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this code on a row whose cell holds DBNull throws, so code that inspects a
        ''' response must test IsNull first or catch StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxpayerOnboardResponseCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TaxpayerOnboardResponseCode' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.TaxpayerOnboardResponseCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCompanyID is the only property without a Try block, so a DBNull cell raises a bare
        ''' InvalidCastException rather than StrongTypingException. A Catch written for
        ''' StrongTypingException around row reads will miss it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' Without the wrapper, the exception carries the runtime's generic conversion
                ' message, which names neither the column nor the table.
                Return CType(Me(Me.tableAcPeppolStore.AcCompanyIDColumn),String)
            End Get
            Set
                ' The table's column settings, such as AllowDBNull, MaxLength or a unique
                ' constraint, are checked by the DataRow on this write, and a violation throws
                ' here rather than at save time.
                Me(Me.tableAcPeppolStore.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRSPPublicKey is kept as plain text in the row, and no encoding, format or length check
        ''' happens in this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSPPublicKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.PRSPPublicKeyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PRSPPublicKey' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.PRSPPublicKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceRegName begins a run of EInvoiceReg* String properties that share the guarded
        ''' pattern: DBNull throws StrongTypingException, and any other stored value is converted to
        ''' String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegName' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter finds its column by the DataColumn object held in tableAcPeppolStore, not by
        ''' a name string. If that reference is Nothing, every accessor fails with
        ''' NullReferenceException before the Try can translate anything.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegTINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegTIN' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegTINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceIsMalaysian is typed String, not Boolean, so the stored text comes back
        ''' unchanged and callers must compare it exactly. If the cell held a Boolean True, CType
        ''' would return "True".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceIsMalaysian() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceIsMalaysianColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceIsMalaysian' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceIsMalaysianColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceRegType is free text at this level, and the accessor does not tie it to which
        ''' EInvoiceRegNumber* column is filled, so keeping them consistent is up to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegType' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceRegNumber and the four suffixed variants that follow are separate columns, so
        ''' setting one leaves the others untouched, including any that hold DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegNumber' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegNumberColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_NRIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegNumber_NRICColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegNumber_NRIC' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegNumber_NRICColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_PASSPORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegNumber_PASSPORTColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegNumber_PASSPORT' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegNumber_PASSPORTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because each getter throws on DBNull, reading every EInvoiceRegNumber_* property in turn
        ''' on a row where only EInvoiceRegNumber_NRIC is filled fails at
        ''' EInvoiceRegNumber_PASSPORT, the first empty one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_BRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegNumber_BRNColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegNumber_BRN' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegNumber_BRNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_ARMY() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegNumber_ARMYColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegNumber_ARMY' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegNumber_ARMYColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegSSTNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegSSTNumber' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegSSTNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The message here is split with &amp; and a line continuation, and the split leaves the
        ''' raised text whole.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegTourismTaxRegNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber' in table 'AcPeppolStore' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegTourismTaxRegNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcEInvoiceSupplierMSICID is a plain string, and no lookup or relation check against any
        ''' other table happens when it is read or set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.AcEInvoiceSupplierMSICIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.AcEInvoiceSupplierMSICIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long descriptions are only limited by the column's MaxLength, if the table sets one, and
        ''' that limit is enforced by the DataRow on the setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegBusinessActivityDescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription' in table 'AcPeppolStore' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegBusinessActivityDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceRegEmail is stored as given, and neither the getter nor the setter checks its
        ''' format.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegEmailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegEmail' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegEmailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceRegContactNumber is text, so spaces, signs or separators in the assigned value
        ''' are stored as they are.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegContactNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceRegContactNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceRegContactNumber' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceRegContactNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceAddressLine0, Line1 and Line2 are read independently, and any empty one throws.
        ''' For example, a row with Line0 and Line1 filled but Line2 holding DBNull fails only when
        ''' EInvoiceAddressLine2 is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine0() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceAddressLine0Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceAddressLine0' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceAddressLine0Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceAddressLine1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceAddressLine1' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceAddressLine1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceAddressLine2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceAddressLine2' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceAddressLine2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EInvoiceAddressPostalZone is typed String, so a zone assigned as text is stored and
        ''' returned without any numeric conversion by this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressPostalZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceAddressPostalZoneColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceAddressPostalZone' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceAddressPostalZoneColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceAddressCityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.EInvoiceAddressCityNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceAddressCityName' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.EInvoiceAddressCityNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcEInvoiceAddressStateID and AcEInvoiceAddressCountryID hold ids as strings, and the
        ''' accessors do not check that the state belongs to the country.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressStateID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.AcEInvoiceAddressStateIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcEInvoiceAddressStateID' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.AcEInvoiceAddressStateIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceAddressCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.AcEInvoiceAddressCountryIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcEInvoiceAddressCountryID' in table 'AcPeppolStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.AcEInvoiceAddressCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GetIncomingInvoiceCallbackEndpoint is a data column despite its Get prefix: reading it
        ''' makes no call and only returns the stored text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GetIncomingInvoiceCallbackEndpoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.GetIncomingInvoiceCallbackEndpointColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GetIncomingInvoiceCallbackEndpoint' in table 'AcPeppolStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.GetIncomingInvoiceCallbackEndpointColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four UpdateTaxpayerDetailsResponse* properties mirror the TaxpayerOnboardResponse*
        ''' four column for column. They are distinct columns, so writing one group leaves the other
        ''' group's values intact.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateTaxpayerDetailsResponseSequenceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseSequenceNoColumn),String)
                Catch e As InvalidCastException
                    ' The joined message reads "...in table 'AcPeppolStore' is DBNull.", with the
                    ' space before "is" carried in the second literal.
                    Throw New StrongTypingException("The value for column 'UpdateTaxpayerDetailsResponseSequenceNo' in table 'AcPeppolStore'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseSequenceNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateTaxpayerDetailsResponseDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseDescColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UpdateTaxpayerDetailsResponseDesc' in table 'AcPeppolStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpdateTaxpayerDetailsResponseParams is one string like its onboarding counterpart, and
        ''' nothing here interprets its contents.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateTaxpayerDetailsResponseParams() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseParamsColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UpdateTaxpayerDetailsResponseParams' in table 'AcPeppolStore' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseParamsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpdateTaxpayerDetailsResponseCode throws on a DBNull cell just as its onboarding
        ''' counterpart does, so a row that has an onboarding response but no update response fails
        ''' here on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateTaxpayerDetailsResponseCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UpdateTaxpayerDetailsResponseCode' in table 'AcPeppolStore' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' As with every setter, the write goes straight to the DataRow, and the row's
                ' RowState and original value track the change until AcceptChanges or
                ' RejectChanges is called.
                Me(Me.tableAcPeppolStore.UpdateTaxpayerDetailsResponseCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

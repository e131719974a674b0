' Exposes the columns of one store-settings row as read/write String properties on a
' DataSet-derived container, so callers use names instead of looking up columns. Every accessor
' reaches its cell through the DataRow indexer, keyed by a column object held on the row's table
' field tableAcShopifyStore, so that field must be set before any property is used. Getters cast
' the stored object to String and turn the InvalidCastException that a DBNull cell causes into a
' StrongTypingException naming the column and table. Setters write the given value straight into
' the cell, with no conversion or checks of their own.
Option Strict Off
Option Explicit On

Partial Public Class ims22330AcShopifyStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShopifyStoreRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger, with Just My Code enabled, step over this
        ''' accessor rather than into it, so stepping moves straight from the caller's line to its
        ''' next statement.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyMyShopifyDomain() As String
            Get
                ' The Try guards only the cast, and only InvalidCastException is caught. Other
                ' failures pass through unchanged, such as reading a deleted row
                ' (DeletedRowInaccessibleException) or using a column that belongs to another
                ' table.
                Try 
                    ' The indexer reads the row's Default version. While an edit opened with
                    ' BeginEdit is pending, that is the proposed value; otherwise it is the
                    ' current value. A value set but not yet ended through EndEdit is therefore
                    ' already visible here.
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyMyShopifyDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException, so a caller
                    ' that catches StrongTypingException can still inspect the underlying cast
                    ' failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyMyShopifyDomain' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given. Any limit comes from the column definition, which
                ' can reject the write with an exception at this point, for example when a
                ' MaxLength is set on the column.
                Me(Me.tableAcShopifyStore.ShopifyMyShopifyDomainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the property above. Reading is only safe once the cell has been filled,
        ''' because a new row's cells start as DBNull unless the column declares a default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyName() As String
            Get
                Try 
                    ' Example: a row made with NewRow whose only assignment was to
                    ' ShopifyMyShopifyDomain still holds DBNull here, so this line's cast fails
                    ' and the Catch below rethrows it as StrongTypingException.
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing raises the table's ColumnChanging and ColumnChanged events for this
                ' column, so any handlers attached to the table run inside this setter.
                Me(Me.tableAcShopifyStore.ShopifyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each getter wraps its cast in its own Try, so one DBNull column never blocks reading the
        ''' others. Callers can read the filled columns and skip the empty ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyPlanName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPlanNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message hard-codes the column and table names as text, so renaming the
                    ' column in the table definition does not change this string.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPlanName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPlanNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is typed String. Whatever yes/no meaning the stored value carries is plain
        ''' text, and callers must compare the text themselves; nothing here parses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyHasDiscounts() As String
            Get
                Try 
                    ' An empty string is a stored value, not DBNull, so it comes back as ""
                    ' without an exception. Only a DBNull cell reaches the Catch.
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyHasDiscountsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyHasDiscounts' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyHasDiscountsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other flag-style columns here, this getter returns the stored text unchanged.
        ''' Any two different spellings of the same answer come back as two different strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyHasGiftCards() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyHasGiftCardsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyHasGiftCards' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' No trimming or case change happens on write, so the exact text assigned is what
                ' later reads return.
                Me(Me.tableAcShopifyStore.ShopifyHasGiftCardsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the DBNull-to-StrongTypingException conversion used by every getter in this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyPlanDisplayName() As String
            Get
                Try 
                    ' The cast goes through the column object, not the column name, so each read
                    ' skips a name lookup in the table's column collection.
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPlanDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPlanDisplayName' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPlanDisplayNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String property, so any boolean-like meaning depends on how the text was written into
        ''' the row elsewhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyPasswordEnabled() As String
            Get
                Try 
                    ' A cell holding DBNull cannot be read through this property. Callers that
                    ' need to tolerate a missing value must check the cell for DBNull before
                    ' calling the getter.
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPasswordEnabledColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPasswordEnabled' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPasswordEnabledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as text, so formatting such as spaces or punctuation is kept exactly
        ''' as it was written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPhone' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a new value after the row is in the table marks the row Modified until
                ' AcceptChanges is called on the row, table or DataSet.
                Me(Me.tableAcShopifyStore.ShopifyPhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read and write path as the properties above it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyPrimaryLocale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyPrimaryLocaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The same StrongTypingException type is thrown by every getter. Callers tell
                    ' columns apart only by the message text, not by the exception type.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyPrimaryLocale' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyPrimaryLocaleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired in practice with ShopifyProvinceCode below, but the two are independent cells.
        ''' Setting one does not fill or check the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyProvince() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyProvince' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyProvinceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this accessor ties its value to ShopifyProvince. A row can hold a code with
        ''' an empty or DBNull province, and the reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyProvinceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyProvinceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyProvinceCode' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not clear or change any other column, so related fields stay as
                ' they were unless they are assigned separately.
                Me(Me.tableAcShopifyStore.ShopifyProvinceCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written as text through the same indexer path as the other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyShopOwner() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyShopOwnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyShopOwner' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyShopOwnerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain text column whose getter fails only on DBNull, never on content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifySource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifySourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifySource' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifySourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite the flag-like name, this getter hands back the raw stored string. Comparing it
        ''' against a Boolean under Option Strict Off would invoke the runtime's string-to-Boolean
        ''' conversion, which throws on text it cannot parse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyForceSSL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyForceSSLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyForceSSL' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting this cell changes only the stored text, and nothing else in this class
                ' reacts to the new value.
                Me(Me.tableAcShopifyStore.ShopifyForceSSLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String-typed pattern as the other flag-style columns, with no parsing on read or
        ''' write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyTaxShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyTaxShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyTaxShipping' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyTaxShippingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter and setter are symmetric. A value written here reads back unchanged until the
        ''' row is rejected or overwritten.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyTaxesIncluded() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyTaxesIncludedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyTaxesIncluded' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyTaxesIncludedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading after RejectChanges returns the last accepted value, because the Default version
        ''' falls back to the current version once the pending change is discarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyCountyTaxes() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyCountyTaxesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyCountyTaxes' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyCountyTaxesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separate from ShopifyIANATimeZone below. The two columns are stored and read
        ''' independently, and nothing here checks that they agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyTimeZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyTimeZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyTimeZone' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyTimeZoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as the exact stored text. Any lookup of a time zone by this identifier happens
        ''' outside this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyIANATimeZone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyIANATimeZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyIANATimeZone' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyIANATimeZoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, so leading zeros survive. For example, a value written as "01234" reads
        ''' back as "01234", not as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyZip' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyZipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write path as the other columns, with the flag-like value carried as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifyHasStoreFront() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifyHasStoreFrontColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifyHasStoreFront' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifyHasStoreFrontColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another flag-style column read as a raw string, with no defaulting when the cell is
        ''' DBNull: the getter throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShopifySetupRequired() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.ShopifySetupRequiredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShopifySetupRequired' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.ShopifySetupRequiredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Sync-prefixed columns below follow exactly the same accessor pattern as the store
        ''' columns above. Only the column object used as the indexer key differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductPriceCode() As String
            Get
                Try 
                    ' The returned text is whatever was last written. No code in this class
                    ' translates it into a price or lookup key.
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductPriceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductPriceCode' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductPriceCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell here raises StrongTypingException just like the store columns, so code
        ''' walking the Sync settings needs a DBNull check for each column it reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductType' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written verbatim, following the same indexer path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductVendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductVendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductVendor' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductVendorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the neighbouring Sync columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductTitle' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductTitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text with no uniqueness check in this accessor. Whether duplicate values are
        ''' allowed depends on constraints defined on the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductSKU() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductSKUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductSKU' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductSKUColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Behaves like SyncProductSKU above, with an independent cell and its own DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductBarcode' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductBarcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another text setting column that follows the shared getter pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductImageIfNew() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductImageIfNewColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The two string pieces joined with & and line continuation form one message,
                    ' in the same format as the other getters.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductImageIfNew' in table 'AcShopifyStore' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductImageIfNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductQuantity() As String
            Get
                Try 
                    ' Even though the name suggests a count, the value is returned as text. For
                    ' example, a stored "12" reads back as the string "12", and any arithmetic
                    ' needs an explicit conversion by the caller.
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductQuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductQuantity' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductRequiresShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductRequiresShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is again split across lines and joined, giving the same text
                    ' format as the single-line messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductRequiresShipping' in table 'AcShopifyStore' is D" & _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductRequiresShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductInventoryManagement() As String
            Get
                Try 
                    ' Read as text with the same DBNull handling, and the message below is also
                    ' built from joined pieces.
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductInventoryManagementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductInventoryManagement' in table 'AcShopifyStore' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductInventoryManagementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductInventoryPolicy() As String
            Get
                Try 
                    ' Returns the raw setting text, and the caller must interpret it.
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductInventoryPolicyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductInventoryPolicy' in table 'AcShopifyStore' is DBN" & _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductInventoryPolicyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A unit stored as text. Nothing here validates it against a list of accepted units.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyncProductWeightUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.SyncProductWeightUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncProductWeightUnit' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.SyncProductWeightUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Try 
                    ' An identifier kept as String, so equality is textual. For example, "007" and
                    ' "7" are different values, and joining this to numeric keys elsewhere needs
                    ' an explicit conversion.
                    Return CType(Me(Me.tableAcShopifyStore.AcLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationID' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShopifyStore.AcLocationIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last column accessor in the row, following the same pattern as all the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShopifyStore.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcShopifyStore' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting this cell does not fill any timestamp or other audit column, because
                ' this setter writes only its own cell.
                Me(Me.tableAcShopifyStore.CreateByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

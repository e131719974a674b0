' Exposes each column of one approval purchase-order header table as a typed property on its row
' class, so callers read and write fields by name and type instead of through untyped DataRow
' indexing. Every getter indexes the row with a column object taken from the owning table
' reference and casts the boxed value to String, Date or Decimal. Every setter writes back through
' the same DataRow indexer, which is where change tracking, column events and constraint checks
' happen. Some getters turn a failed cast, such as one caused by DBNull, into a
' StrongTypingException naming the column, while the rest let the cast failure propagate
' unchanged. No property does arithmetic or updates another column, so amounts and statuses stay
' exactly as callers set them.
Option Strict Off
Option Explicit On

Partial Public Class ims25580AcApprovalSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcApprovalSupPurchaseOrderMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Plain accessor with no DBNull handling: the getter assumes the column always holds a
        ''' string. If the cell is DBNull, the CType call fails with a raw InvalidCastException
        ''' rather than the column-named StrongTypingException that the wrapped getters below
        ''' produce.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                ' Indexing by the DataColumn object instead of by column name skips the name
                ' lookup and survives a column rename. The column object must belong to this row's
                ' table, because DataRow rejects a column from another table with an
                ' ArgumentException.
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer converts the value to the column's DataType
                ' and raises ColumnChanging and ColumnChanged. It also enforces any constraints
                ' defined on the table, so it can throw. On an Unchanged row it moves RowState to
                ' Modified and keeps the old value as the Original version, which AcceptChanges or
                ' RejectChanges later settles.
                Me(Me.tableAcApprovalSupPurchaseOrderM.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unwrapped pattern as the department ID: a DBNull in this column surfaces as
        ''' InvalidCastException on read, not as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.AcAccountJobIDColumn),String)
            End Get
            Set
                ' No validation or format check happens here; whatever string is passed, including
                ' an empty one, is stored once the table's own column constraints accept it.
                Me(Me.tableAcApprovalSupPurchaseOrderM.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account-number columns are kept as text, so leading zeros or separators survive a round
        ''' trip unchanged; nothing here trims or normalises the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDiscount() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.AccountNoDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.AccountNoDiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the discount account column above: setting one never touches the other,
        ''' and each is read back exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTax() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.AccountNoTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.AccountNoTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped getter, so reading this ID from a row whose cell was never filled, and is
        ''' therefore DBNull, throws InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPurchaseGroupMID() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.AcPurchaseGroupMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.AcPurchaseGroupMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although the name reads like a flag, the column is typed String and the getter does no
        ''' parsing. Callers must compare the text themselves; for example, a stored "1" is returned
        ''' as "1", not True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsConsignmentINStockOnly() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.IsConsignmentINStockOnlyColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.IsConsignmentINStockOnlyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of the wrapped getters: this column may legitimately be empty in the database. A
        ''' caller can test Me.IsNull with the column before reading to avoid the exception path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    ' For a DBNull cell, CType of DBNull.Value to String fails with
                    ' InvalidCastException. The catch just below relies on that, so control never
                    ' returns a null string from here.
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException carrying the table and column names, with
                    ' the original cast failure kept as InnerException. Code that catches
                    ' InvalidCastException around this property will therefore not see it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcApprovalSupPurchaseOrderM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a String only. Putting the cell back to DBNull has to go
                ' through the DataRow indexer or SetNull-style row methods rather than this
                ' property.
                Me(Me.tableAcApprovalSupPurchaseOrderM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another text-typed flag with a direct cast: the stored string is returned untouched, and
        ''' a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as the previous flag, backed by its own column; the two are read and written
        ''' independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This status is separate from DocumentApprovalStatus at the end of the class. Both are
        ''' plain string columns, and setting one through these accessors leaves the other
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalStatus() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped getter: the approving user's ID can be DBNull, for example before any approval
        ''' has been recorded. Reading it then raises StrongTypingException instead of returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalAcUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalAcUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalAcUserID' in table 'AcApprovalSupPurchaseOrderM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalAcUserIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped like the user ID. The name is stored in its own column, so nothing here copies
        ''' it from, or checks it against, the ID column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalAcUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalAcUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalAcUserName' in table 'AcApprovalSupPurchaseOrderM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalAcUserNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text remark column that may be DBNull; the same StrongTypingException translation
        ''' applies when it is read while empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalRemark' in table 'AcApprovalSupPurchaseOrderM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalRemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter unboxes the stored DateTime. For example, a cell holding a date value returns
        ''' that value including any time part, while a DBNull cell raises StrongTypingException
        ''' naming ApprovalDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalDate() As Date
            Get
                Try 
                    ' CType from a boxed DateTime to Date is a direct unbox. DBNull, or any
                    ' non-date content, fails here and is translated by the catch below.
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalDate' in table 'AcApprovalSupPurchaseOrderM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored in its own column: assigning ApprovalDate does not fill this one, and neither
        ''' accessor strips or adds a time-of-day component.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalDateTime' in table 'AcApprovalSupPurchaseOrderM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.ApprovalDateTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped getter over an ID column that may be DBNull; same translation to
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupApprovalID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.AcSupApprovalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupApprovalID' in table 'AcApprovalSupPurchaseOrderM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.AcSupApprovalIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped getter. The ID string is returned as stored, and no lookup of the shipping
        ''' method happens in this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShippingMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.AcShippingMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcShippingMethodID' in table 'AcApprovalSupPurchaseOrderM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.AcShippingMethodIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' File name text that may be DBNull, for example on rows not created by an import. Reading
        ''' it then throws StrongTypingException rather than returning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentImportFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.DocumentImportFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentImportFileName' in table 'AcApprovalSupPurchaseOrderM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.DocumentImportFileNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of the unwrapped Decimal amounts: the getter expects a numeric value in every row.
        ''' A DBNull cell throws InvalidCastException here, so rows must have these amounts filled,
        ''' even if only with zero, before they are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemGrossTotal() As Decimal
            Get
                ' Decimal keeps base-10 fractions exact, so 0.1 plus 0.2 read from two such
                ' columns sums to exactly 0.3. The unbox requires the stored value to be a
                ' Decimal.
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGrossTotalColumn),Decimal)
            End Get
            Set
                ' Assigning 0 stores a real zero, not DBNull, which keeps later reads of this
                ' unwrapped getter from throwing.
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGrossTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of the gross total; this accessor does not subtract, validate or
        ''' round anything.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemDiscountTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemDiscountTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemDiscountTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tax total column with the same unwrapped Decimal behaviour: no rounding happens here,
        ''' and a DBNull cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemTaxTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTaxTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTaxTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Item total price is read and written as-is. If gross minus discount plus tax should
        ''' equal it, that rule lives outside this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTotalPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped String getter: the discount type may be DBNull even though the discount amount
        ''' below is unwrapped and must always hold a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentDiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentDiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RequestDocumentDiscountType' in table 'AcApprovalSupPurchaseOr"& _ 
                            "derM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentDiscountTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped, so a row with no discount still needs an explicit 0 here to be readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentDiscountAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Net amount stored directly; setting the discount amount does not recompute this value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentNetAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cent balance is a plain Decimal column like the other amounts. Any rounding adjustment
        ''' it represents has to be computed by callers and written in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentCentBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentCentBalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Final amount column. For example, writing 100.05 here leaves the net amount and cent
        ''' balance unchanged, because no cross-column update exists in these accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentFinalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentFinalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentFinalAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start of the Local-prefixed amounts, which parallel the non-local ones. No conversion
        ''' rate is applied here, so each Local value must be written on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalItemTaxTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemTaxTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemTaxTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the non-local item total price: the Decimal is stored as given, with no
        ''' link to its non-local counterpart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalItemTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemTotalPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped Decimal, so rows need a value, zero if nothing else, to be read without an
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalDiscountAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local net amount, stored independently; changing the local discount does not recompute
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalNetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalNetAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local counterpart of the cent balance, likewise supplied by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalCentBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalCentBalanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local final amount column; reading a DBNull cell here throws InvalidCastException like
        ''' every other unwrapped amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalFinalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalFinalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalFinalAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start of the WithGST and WithoutGST pairs. Each side of a pair is its own column; for
        ''' example, setting this to 106 leaves RequestDocumentItemGrossTotalWithoutGST at whatever
        ''' it held before.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemGrossTotalWithoutGST() As Decimal
            Get
                ' The WithoutGST side of the gross pair; no GST rate is applied or checked between
                ' the two values.
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Discount amount with GST, stored independently of the item discount total above and of
        ''' its WithoutGST partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemDiscountAmountWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WithoutGST partner of the discount pair, read and written without any arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemDiscountAmountWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Total price with GST; keeping it consistent with the plain item total price is left to
        ''' the code that fills the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemTotalPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTotalPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTotalPriceWithGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WithoutGST partner of the total price pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTotalPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemTotalPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GST amount is held directly, not derived as the difference between the WithGST and
        ''' WithoutGST totals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemGSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local-currency GST amount, independent of the non-local GST amount above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentItemLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemLocalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentItemLocalGSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local item gross total, the Local-prefixed parallel of the item gross total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalItemGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemGrossTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local WithGST gross, with the same independent-column rule as the non-local pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local WithoutGST gross; no relation to its WithGST partner is enforced here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local discount total with GST, stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalItemDiscountTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemDiscountTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemDiscountTotalWithGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Local discount total without GST; like every Decimal in this class except none, it is
        ''' unwrapped, so a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestDocumentLocalItemDiscountTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemDiscountTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.RequestDocumentLocalItemDiscountTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second status column on the row, unwrapped like ApprovalStatus. It is read and written
        ''' independently of it, so the two can disagree unless callers set both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentApprovalStatus() As String
            Get
                Return CType(Me(Me.tableAcApprovalSupPurchaseOrderM.DocumentApprovalStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcApprovalSupPurchaseOrderM.DocumentApprovalStatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

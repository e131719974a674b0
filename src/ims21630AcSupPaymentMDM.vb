' Gives typed, per-column access to one row of the AcSupPaymentM table held in a DataSet subclass,
' through the nested AcSupPaymentMRow class. Each getter reads the base DataRow indexer with a
' column object taken from the owning table field tableAcSupPaymentM and converts the boxed cell
' with CType. Each setter writes back through the same indexer, so every read and write goes
' through the DataRow's own storage and row-state handling. Getters for the columns that may hold
' DBNull wrap the cast and rethrow a failed conversion as StrongTypingException naming the column,
' while the rest let the cast fail on its own. The properties do no arithmetic, so no relation
' among the amount, currency, location, company and GST columns is computed or checked here.
Partial Public Class ims21630AcSupPaymentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPaymentMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The cell is addressed by the DataColumn object from tableAcSupPaymentM rather than by a
        ''' name string, so the lookup depends on that table field being set up before any row
        ''' property is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                ' There is no DBNull guard here. If the cell holds DBNull, the VB conversion to
                ' String throws InvalidCastException directly instead of the StrongTypingException
                ' the guarded properties raise. Callers must therefore only read this column when
                ' it is known to hold a value.
                Return CType(Me(Me.tableAcSupPaymentM.AcLocationIDColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer applies the column's own type and constraint
                ' checks. On an unchanged, attached row, the write moves its RowState to Modified,
                ' which is what later marks it for saving.
                Me(Me.tableAcSupPaymentM.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                ' A DBNull cell makes the conversion to Date fail rather than yield a default
                ' date, so a missing document date surfaces as an exception on read, not as a
                ' placeholder value.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemAmount() As Decimal
            Get
                ' The boxed cell is converted to Decimal and returned as stored, with no rounding
                ' or scaling. A value such as 150.005 comes back exactly as written.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemAppliedDiscountAmount() As Decimal
            Get
                ' The applied discount is held in its own cell and is not derived from
                ' DocumentItemAmount or any other column by this row.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemAppliedDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemAppliedDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemAppliedAmount() As Decimal
            Get
                ' The setter below writes only this cell. Changing the applied amount does not
                ' touch DocumentItemBalanceAmount or DocumentUnappliedAmount, so any caller that
                ' relies on them agreeing must set them too.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemAppliedAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemAppliedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemBalanceAmount() As Decimal
            Get
                ' The balance is read as stored. For example, after DocumentItemAmount goes from
                ' 100 to 120, this getter still returns whatever balance was last written.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentPaymentAmount() As Decimal
            Get
                ' The payment amount is an independent cell. Nothing here ties it to the item,
                ' applied or unapplied amounts.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentPaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentUnappliedAmount() As Decimal
            Get
                ' The unapplied amount is returned as stored. Like the other unguarded getters, it
                ' throws from the cast if the cell is DBNull.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentUnappliedAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentUnappliedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                ' The currency code is kept as plain text. No check against SupplierAcCurrencyID
                ' or any list of currencies happens in this accessor.
                Return CType(Me(Me.tableAcSupPaymentM.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                ' The rate is only stored and returned, and no amount is converted with it.
                ' Setting CurrencyRate from 1 to 4.2 leaves DocumentFinalAmount and
                ' DocumentLocalFinalAmount exactly as they were.
                Return CType(Me(Me.tableAcSupPaymentM.CurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                ' The Try covers only the cast. A DBNull cell makes CType throw
                ' InvalidCastException, which the Catch replaces with a typed-dataset exception.
                Try 
                    Return CType(Me(Me.tableAcSupPaymentM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is kept as the inner exception. For example, a row
                    ' loaded without a reference number throws here with a message naming column
                    ' 'RefDocumentNo', so callers that tolerate a missing value must test the cell
                    ' for DBNull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                ' Only reads are guarded, and the setter writes the given string straight into the
                ' cell.
                Me(Me.tableAcSupPaymentM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    ' The remark is an optional column. The cast succeeds for any stored string,
                    ' including an empty one, and fails only when the cell is DBNull.
                    Return CType(Me(Me.tableAcSupPaymentM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The thrown message names 'DocumentRemark', which lets a caller tell which
                    ' optional column was read while empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    ' This is the first of four free-text columns handled the same way. Each is
                    ' guarded separately, so one empty remark does not affect reading the others.
                    Return CType(Me(Me.tableAcSupPaymentM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The failure is raised per column: reading ExtraRemark1 on a DBNull cell
                    ' throws even when ExtraRemark2 to ExtraRemark4 hold text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    ' The guarded read follows the same pattern as ExtraRemark1, and a stored
                    ' string is returned unchanged.
                    Return CType(Me(Me.tableAcSupPaymentM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment replaces the whole cell. No text is appended to the earlier
                ' remark.
                Me(Me.tableAcSupPaymentM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    ' The third extra remark is read with the same DBNull-to-StrongTypingException
                    ' translation.
                    Return CType(Me(Me.tableAcSupPaymentM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    ' The fourth extra remark is guarded like the others, and its message names
                    ' 'ExtraRemark4'.
                    Return CType(Me(Me.tableAcSupPaymentM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    ' The note is optional text. An empty cell raises StrongTypingException
                    ' instead of returning Nothing.
                    Return CType(Me(Me.tableAcSupPaymentM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCancel() As String
            Get
                ' The flag is stored as a string with no guard. The getter neither interprets nor
                ' validates the text, and a DBNull cell throws InvalidCastException from the cast.
                Return CType(Me(Me.tableAcSupPaymentM.IsCancelColumn),String)
            End Get
            Set
                ' Any string is accepted by this setter. Whatever values the column permits are
                ' enforced, if at all, by the column, not by this property.
                Me(Me.tableAcSupPaymentM.IsCancelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    ' The creator is optional here, unlike the required text columns, so a new row
                    ' that has not yet been given a creator throws on read.
                    Return CType(Me(Me.tableAcSupPaymentM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' The conversion to Date sits inside the Try, so an unset creation date
                    ' becomes StrongTypingException rather than a raw cast error.
                    Return CType(Me(Me.tableAcSupPaymentM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    ' The editor name is guarded. A row that has never been edited can leave this
                    ' cell DBNull, and reading it then throws.
                    Return CType(Me(Me.tableAcSupPaymentM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    ' The edit date follows the same guarded pattern as CreateDate. No default
                    ' date is substituted when the cell is empty.
                    Return CType(Me(Me.tableAcSupPaymentM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' The stamp is converted to Integer with no DBNull guard. The row never increments
                ' or compares it, so any change to it must be written explicitly through the
                ' setter.
                Return CType(Me(Me.tableAcSupPaymentM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierName() As String
            Get
                ' The supplier name is held as its own cell, and this row does not look it up from
                ' any supplier identifier.
                Return CType(Me(Me.tableAcSupPaymentM.AcSupplierNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcSupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierAcCurrencyID() As String
            Get
                ' This currency is separate from AcCurrencyID. Writing one never updates the
                ' other, so the two can differ within a row.
                Return CType(Me(Me.tableAcSupPaymentM.SupplierAcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.SupplierAcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                ' The description is not refreshed when AcLocationID changes. Each setter writes
                ' only its own cell.
                Return CType(Me(Me.tableAcSupPaymentM.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' The company identifier is a required text column, and reading it while DBNull
                ' throws from the cast.
                Return CType(Me(Me.tableAcSupPaymentM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                ' The company name is stored beside AcCompanyID but is independent of it. Setting
                ' the ID leaves the name untouched.
                Return CType(Me(Me.tableAcSupPaymentM.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGrossTotal() As Decimal
            Get
                ' The gross total is returned as stored and is not summed from any item data in
                ' this class.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemDiscountTotal() As Decimal
            Get
                ' The discount total is independent of DocumentItemGrossTotal, with nothing
                ' subtracted or checked on read or write.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemDiscountTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTaxTotal() As Decimal
            Get
                ' The tax total is read directly and does not depend on IsEnableGST or the GST
                ' columns.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemTaxTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPrice() As Decimal
            Get
                ' The total price is stored, not computed. For example, writing gross 100 and
                ' discount 10 leaves this cell at whatever value was last assigned.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDiscountType() As String
            Get
                Try 
                    ' The discount type is optional text, so an empty cell throws
                    ' StrongTypingException naming 'DocumentDiscountType'. The type has no effect
                    ' on how DocumentDiscountAmount is read or written.
                    Return CType(Me(Me.tableAcSupPaymentM.DocumentDiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentDiscountType' in table 'AcSupPaymentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDiscountAmount() As Decimal
            Get
                ' The discount amount is unguarded and independent of DocumentDiscountType.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNetAmount() As Decimal
            Get
                ' The net amount is held as its own cell, and the row does not derive it from the
                ' total price and discount.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentCentBalance() As Decimal
            Get
                ' The cent balance is returned exactly as stored, and no rounding is done in this
                ' accessor.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentCentBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentFinalAmount() As Decimal
            Get
                ' The final amount is independent of the net amount and cent balance in this code,
                ' so adding them up is left to whoever sets the cells.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentFinalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentFinalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemTaxTotal() As Decimal
            Get
                Try 
                    ' This is the only guarded Decimal column in the row, so of the amounts it
                    ' alone may hold DBNull and throws StrongTypingException instead of a raw cast
                    ' error when empty.
                    Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalItemTaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two source lines with the & operator, but it
                    ' joins into the same single sentence format the other guarded columns use.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentLocalItemTaxTotal' in table 'AcSupPaymentM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalItemTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemTotalPrice() As Decimal
            Get
                ' This local-currency counterpart of DocumentItemTotalPrice is stored separately
                ' and not recalculated from CurrencyRate.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalItemTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalDiscountAmount() As Decimal
            Get
                ' The local discount amount is unguarded, so a DBNull cell throws
                ' InvalidCastException from the cast.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalNetAmount() As Decimal
            Get
                ' The local net amount is stored independently of DocumentNetAmount, even when
                ' CurrencyRate is 1.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalCentBalance() As Decimal
            Get
                ' The local cent balance is returned as written, with no rounding applied.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalCentBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalFinalAmount() As Decimal
            Get
                ' The local final amount is read directly, and changing DocumentFinalAmount or
                ' CurrencyRate never updates it.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentLocalFinalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentLocalFinalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableGST() As String
            Get
                ' The GST switch is stored as text. Its value does not change what any GST amount
                ' getter below returns.
                Return CType(Me(Me.tableAcSupPaymentM.IsEnableGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.IsEnableGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGrossTotalWithGST() As Decimal
            Get
                ' The gross total including GST is kept in its own cell alongside the version
                ' without GST, and neither is derived from the other.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGrossTotalWithoutGST() As Decimal
            Get
                ' The gross total excluding GST is stored and returned without subtracting
                ' DocumentItemGSTAmount.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemDiscountAmountWithGST() As Decimal
            Get
                ' The discount including GST is independent of DocumentItemDiscountTotal and of
                ' its without-GST counterpart.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemDiscountAmountWithoutGST() As Decimal
            Get
                ' The discount excluding GST is read as stored, and no tax rate is applied here.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithGST() As Decimal
            Get
                ' The total price including GST is unguarded, so it must hold a value before it is
                ' read.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemTotalPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemTotalPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithoutGST() As Decimal
            Get
                ' The total price excluding GST is stored separately. Pairing it with the with-GST
                ' value is left to the writer.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemTotalPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemTotalPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGSTAmount() As Decimal
            Get
                ' The GST amount is returned as stored. For example, with totals of 106 with GST
                ' and 100 without, this getter still returns whatever GST amount was written, not
                ' 6.
                Return CType(Me(Me.tableAcSupPaymentM.DocumentItemGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPaymentM.DocumentItemGSTAmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

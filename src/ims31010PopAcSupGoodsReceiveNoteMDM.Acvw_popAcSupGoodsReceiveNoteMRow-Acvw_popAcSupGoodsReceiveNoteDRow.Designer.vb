Partial Public Class ims31010PopAcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_popAcSupGoodsReceiveNoteMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when only user code
        ''' is debugged. Breakpoints placed inside them are easy to miss.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDiscountType() As String
            Get
                ' A DBNull in this column cannot be cast to String and raises
                ' InvalidCastException. That exception is rethrown as StrongTypingException,
                ' with the original kept as the inner exception. Call
                ' IsDocumentDiscountTypeNull first when the column may be empty.
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentDiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split mid-word across the continuation, but the
                    ' `&` joins the halves exactly, so the text reads "is DBNull.". Keep both
                    ' halves together when editing the message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentDiscountType' in table 'Acvw_popAcSupGoodsReceiveNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer. That is where the column's type,
                ' AllowDBNull, MaxLength and ReadOnly settings and the table's constraints are
                ' enforced, and where the column change events fire. A rejected value throws
                ' from this line and leaves the previous value in place. Accepted changes stay
                ' pending in the row until AcceptChanges or RejectChanges.
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDiscountAmount() As Decimal
            Get
                ' This getter has no Try block. If the column holds DBNull, the cast fails
                ' with a plain InvalidCastException, not a StrongTypingException. This class
                ' has no Is/Set...Null pair for this column, so callers have no typed way to
                ' test or clear it.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNetAmount() As Decimal
            Get
                ' The net amount is stored, not calculated. Setting the discount or item
                ' columns does not refresh it.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentCentBalance() As Decimal
            Get
                ' The cent balance is stored as given. Nothing in this class derives it from
                ' the other amounts.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentCentBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentFinalAmount() As Decimal
            Get
                ' The final amount is stored as its own column. It is not summed from net
                ' amount and cent balance here.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentFinalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentFinalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                ' There is no DBNull handling here. An empty currency ID throws
                ' InvalidCastException on read.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                ' The rate is stored exactly as given. This accessor applies no range check,
                ' so a zero or negative rate is accepted here.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.CurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemTotalPrice() As Decimal
            Get
                ' This setter writes only the local-currency column. The document-currency
                ' figures and CurrencyRate are not touched, so the caller keeps the two sets
                ' of amounts consistent.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalItemTotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalDiscountAmount() As Decimal
            Get
                ' This is independent of DocumentDiscountAmount. Changing one never updates
                ' the other through this class.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalDiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalNetAmount() As Decimal
            Get
                ' This writes only the local net amount. The document net amount is left
                ' unchanged.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalNetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalCentBalance() As Decimal
            Get
                ' The local cent balance is held separately from DocumentCentBalance. Neither
                ' is recomputed when amounts change here.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalCentBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalFinalAmount() As Decimal
            Get
                ' This writes only the local final amount. No total is derived from the other
                ' local columns in this accessor.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalFinalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentLocalFinalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    ' This uses the same wrapping as the discount type. Test with
                    ' IsRefDocumentNoNull before reading when the reference may be absent.
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'Acvw_popAcSupGoodsReceiveNoteM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    ' The remark may be DBNull. Read it only after IsDocumentRemarkNull
                    ' returns False.
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'Acvw_popAcSupGoodsReceiveNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    ' Each of the four extra remarks is a separate nullable column with its
                    ' own Is/Set...Null pair. Clearing one leaves the others unchanged.
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'Acvw_popAcSupGoodsReceiveNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'Acvw_popAcSupGoodsReceiveNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'Acvw_popAcSupGoodsReceiveNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'Acvw_popAcSupGoodsReceiveNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    ' The note may be DBNull. Read it only after IsDocumentNoteNull returns
                    ' False.
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'Acvw_popAcSupGoodsReceiveNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCancel() As String
            Get
                ' The cancel flag is a String, not a Boolean. Compare it as text. Reading it
                ' while it holds DBNull throws an unwrapped InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.IsCancelColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.IsCancelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierName() As String
            Get
                ' There is no DBNull handling here. An empty supplier name surfaces as
                ' InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcSupplierNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcSupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTermDesc() As String
            Get
                ' This is unwrapped like the supplier name. A DBNull term description throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcTermDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcTermDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                ' This is unwrapped like the supplier name. A DBNull location description
                ' throws InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' This getter has no DBNull handling. A DBNull value throws a plain
                ' InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                ' There is no DBNull handling here. An empty company name throws
                ' InvalidCastException on read.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplierDONumberNull() As Boolean
            ' This checks the header table's SupplierDONumber column. The line row's
            ' SupplierDONumber getter reads the line table's own column, so this test says
            ' nothing about whether that one is null.
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.SupplierDONumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplierDONumberNull()
            ' Convert.DBNull is the same object as DBNull.Value, which is how a DataRow marks
            ' a column as empty. After this call, IsSupplierDONumberNull returns True.
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.SupplierDONumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentDiscountTypeNull() As Boolean
            ' IsNull reads the column without casting, so it never throws on DBNull. Use it to
            ' guard the typed getter.
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentDiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentDiscountTypeNull()
            ' After this call, reading DocumentDiscountType throws StrongTypingException until
            ' a new value is set.
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            ' Clears the reference. A later read of RefDocumentNo throws until a value is
            ' assigned again.
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            ' Clears the remark. DocumentRemark then throws on read until it is set again.
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            ' This clears only the first extra remark.
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            ' This returns False for an empty string. Only DBNull counts as null.
            Return Me.IsNull(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            ' After this call, reading DocumentNote throws StrongTypingException.
            Me(Me.tableAcvw_popAcSupGoodsReceiveNoteM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Acvw_popAcSupGoodsReceiveNoteDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row builder's table is cast to the typed table once and cached, so accessors
            ' reach the column objects without casting on every call. If the row belongs to a
            ' table of another type, the cast throws InvalidCastException and no row is built.
            Me.tableAcvw_popAcSupGoodsReceiveNoteD = CType(Me.Table,Acvw_popAcSupGoodsReceiveNoteDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Selected() As String
            Get
                ' The selection flag is stored as a String. Compare it as text, not as a
                ' Boolean. Like the other unwrapped getters, reading it while it holds DBNull
                ' throws InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.SelectedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.SelectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchQuantity() As Decimal
            Get
                ' This setter writes only the match quantity. It is not compared with
                ' ItemBalanceQuantity, so any rule that a match must not exceed the balance
                ' has to be applied by the caller.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.MatchQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.MatchQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemBalanceQuantity() As Decimal
            Get
                ' Writing here does not change MatchQuantity. The two quantities are stored
                ' independently.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.ItemBalanceQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.ItemBalanceQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteDID() As String
            Get
                ' The line key is a String. Any uniqueness comes from the table's schema, not
                ' from this accessor.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.AcSupGoodsReceiveNoteDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.AcSupGoodsReceiveNoteDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteMID() As String
            Get
                ' The header key is stored as a plain string. This accessor does not check
                ' that a header row with this key exists.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.AcSupGoodsReceiveNoteMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.AcSupGoodsReceiveNoteMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierDONumber() As String
            Get
                Try 
                    ' A DBNull here becomes StrongTypingException. The IsSupplierDONumberNull
                    ' test on the header row class checks the header table, not this column,
                    ' so it cannot guard this read.
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.SupplierDONumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierDONumber' in table 'Acvw_popAcSupGoodsReceiveNoteD' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.SupplierDONumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                ' The item number is read as Integer. A stored value outside the Int32 range
                ' cannot come back through this getter.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                ' The display sequence is Decimal while ItemNo is Integer. Sorting on this
                ' column can place fractional values between whole ones, so do not assume the
                ' two orderings match.
                Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Try 
                    ' On the line row the company ID may be DBNull, and then this read throws
                    ' StrongTypingException. The header row's AcCompanyID getter has no such
                    ' wrapping.
                    Return CType(Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'Acvw_popAcSupGoodsReceiveNoteD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcSupGoodsReceiveNoteD.AcCompanyIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ims21980AcSupAdjustmentMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupAdjustmentMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Debugger attributes make the debugger step over these accessors, so an exception
        ''' surfaces at the caller's line. The generator attribute marks this as designer output,
        ''' and regenerating from the schema replaces hand edits here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalNetAmount() As Decimal
            Get
                ' This getter has no DBNull guard, so an empty cell throws InvalidCastException
                ' straight from CType. Zero is a stored value and returns 0D without error.
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalNetAmountColumn),Decimal)
            End Get
            Set
                ' A Decimal parameter can never carry DBNull, so this setter cannot clear the
                ' column. Clearing takes DBNull.Value written through the row indexer.
                Me(Me.tableAcSupAdjustmentM.DocumentLocalNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalCentBalance() As Decimal
            Get
                ' This getter is unguarded like the net amount, so it assumes the cell is always
                ' filled.
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalCentBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentLocalCentBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalFinalAmount() As Decimal
            Get
                ' This getter is unguarded, and only a filled cell reads back without an
                ' exception.
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalFinalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentLocalFinalAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded, and an empty cell raises StrongTypingException, so check for
        ''' DBNull on the row before reading when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemAppliedAmount() As Decimal
            Get
                Try 
                    ' The catch takes any InvalidCastException from the conversion, not only one
                    ' caused by DBNull, so the inner exception shows the real cause. Only
                    ' InvalidCastException is caught, so an OverflowException from converting an
                    ' out-of-range value passes through unchanged.
                    Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemAppliedAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' CType on a DBNull cell throws InvalidCastException, and this rewraps it as
                    ' StrongTypingException naming the column, with the original kept as the inner
                    ' exception. Only the guarded properties do this, so code that catches
                    ' StrongTypingException alone still sees a raw InvalidCastException from the
                    ' unguarded ones.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentItemAppliedAmount' in table 'AcSupAdjustmentM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemAppliedAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded the same way as the applied amount, and its setter cannot store
        ''' DBNull either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentUnappliedAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.DocumentUnappliedAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentUnappliedAmount' in table 'AcSupAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentUnappliedAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded. An empty string is a real value and reads back as "", while only
        ''' DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded, and its message text is the only thing that differs from the
        ''' other remark fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four extra remark properties share one pattern: each getter is guarded on its own,
        ''' so one empty remark does not stop the others being read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.ExtraRemark4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded. Read it only after confirming the cell is not DBNull, or expect
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentNoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is a String, not Boolean, and the getter is unguarded. Compare it against the
        ''' text the column actually stores, and not against True or False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCancel() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.IsCancelColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.IsCancelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded, and it throws StrongTypingException when the declaration number
        ''' was never set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportDeclarationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.ImportDeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines only for length, and the
                    ' joined text reads "DBNull.".
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportDeclarationNumber' in table 'AcSupAdjustmentM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.ImportDeclarationNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The audit fields are guarded, so a row that was never saved may leave them empty, and
        ''' reading one then throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded. A Date parameter cannot carry DBNull, so the setter always
        ''' stores an actual date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded like CreateBy. An unedited row can hold DBNull here while
        ''' CreateBy is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded, and it throws StrongTypingException when no edit date has been
        ''' stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupAdjustmentM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is unguarded. CType to Integer goes through Visual Basic runtime conversion,
        ''' so a value outside Int32 range raises OverflowException, and DBNull raises
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The supplier, term, location and company text properties are unguarded. A DBNull cell
        ''' throws InvalidCastException, whereas "" reads back normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierName() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcSupplierNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcSupplierNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTermDesc() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcTermDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcTermDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is unguarded, so the company ID must be present before any read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This GST flag is a String read without a DBNull guard, and the same rule as IsCancel
        ''' applies when comparing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableGST() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.IsEnableGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.IsEnableGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The GST totals from here on are unguarded Decimals. Each getter returns the stored cell
        ''' as is, and no setter recomputes any other total, so related amounts stay consistent only
        ''' if the caller writes each one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemDiscountAmountWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemDiscountAmountWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemTotalPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemTotalPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemTotalPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemTotalPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter returns the stored value only. Writing the with-GST or without-GST totals
        ''' does not update this amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemGSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The local GST amount is a separate column from DocumentItemGSTAmount, and neither
        ''' property derives one from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemLocalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentItemLocalGSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The local totals are stored independently of the document totals above, and no
        ''' conversion between them happens in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentLocalItemGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentLocalItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentLocalItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemDiscountTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalItemDiscountTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentLocalItemDiscountTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemDiscountTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentLocalItemDiscountTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.DocumentLocalItemDiscountTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The account number and description properties are unguarded Strings. Each code and its
        ''' description are separate columns, so changing a code leaves the matching description as
        ''' it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTrade() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountNoTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AccountNoTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDiscount() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountNoDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AccountNoDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTax() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountNoTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AccountNoTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This description column is written independently of AccountNoTrade.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTrade() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountDescTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AccountDescTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTax() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountDescTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AccountDescTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDiscount() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountDescDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AccountDescDiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The job and department IDs and descriptions are unguarded. A DBNull cell throws
        ''' InvalidCastException instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This deferred GST flag is a String without a DBNull guard, read the same way as
        ''' IsEnableGST.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDeferredGST() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.IsDeferredGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.IsDeferredGSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Date getter is unguarded, unlike CreateDate and EditDate. An empty cell throws a
        ''' plain InvalidCastException, which a handler for StrongTypingException does not catch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTDocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.GSTDocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcSupAdjustmentM.GSTDocumentDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

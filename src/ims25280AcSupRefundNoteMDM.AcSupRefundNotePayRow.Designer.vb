Option Strict Off
Option Explicit On

Partial Public Class ims25280AcSupRefundNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupRefundNotePayRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors by default.
        ''' GeneratedCode marks them as typed DataSet generator output, so hand edits here are
        ''' replaced when the designer regenerates the file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupRefundNoteMID() As String
            Get
                ' This getter has no null guard. If the cell holds DBNull, the CType raises a
                ' plain InvalidCastException, not the StrongTypingException that the guarded
                ' getters throw. Every unguarded getter in this class behaves the same way.
                Return CType(Me(Me.tableAcSupRefundNotePay.AcSupRefundNoteMIDColumn),String)
            End Get
            Set
                ' Setters write straight into the row with no checks of their own. Conversion,
                ' MaxLength and constraint checks are left to the DataColumn and its table, and
                ' any failure surfaces from this assignment.
                Me(Me.tableAcSupRefundNotePay.AcSupRefundNoteMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                ' ItemDisplaySeq is Decimal, unlike ItemNo, so it can hold fractional values. The
                ' two are stored independently, so display order and item number can differ.
                Return CType(Me(Me.tableAcSupRefundNotePay.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentMethodID() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AcBillPaymentMethodIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcBillPaymentMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemReferenceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.ItemReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated here, and the original is kept as
                    ' the inner exception. Callers should test IsItemReferenceNumberNull first
                    ' rather than rely on this exception. The split literal joins into the same
                    ' message as the other guarded getters.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemReferenceNumber' in table 'AcSupRefundNotePay' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemReferenceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyRate() As Decimal
            Get
                ' The currency rate has no null guard, and neither do the other Decimal amounts.
                ' Nothing in this row ties the rate to ItemLocalPaymentAmount or
                ' ItemCurrencyPaymentAmount; each value is stored exactly as written.
                Return CType(Me(Me.tableAcSupRefundNotePay.ItemCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemBankCharge() As Decimal
            Get
                ' The bank charge is stored separately from the payment amount. Nothing here adds
                ' one to the other.
                Return CType(Me(Me.tableAcSupRefundNotePay.ItemBankChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemPaymentAmount() As Decimal
            Get
                ' The payment amount is read without a null guard.
                Return CType(Me(Me.tableAcSupRefundNotePay.ItemPaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' When the cell is DBNull, the Date conversion fails and is rethrown. No
                    ' default such as Date.MinValue is returned in its place.
                    Return CType(Me(Me.tableAcSupRefundNotePay.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Stamp is read as Integer with no null guard. A DBNull cell throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcSupRefundNotePay.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                ' The company name has no null guard, like the company ID, so both must be present
                ' before they are read.
                Return CType(Me(Me.tableAcSupRefundNotePay.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    ' The location description is guarded, unlike AcLocationID. Check the column
                    ' with IsNull before reading it.
                    Return CType(Me(Me.tableAcSupRefundNotePay.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPayment() As String
            Get
                ' The payment account number has no null guard. A DBNull cell raises
                ' InvalidCastException.
                Return CType(Me(Me.tableAcSupRefundNotePay.AccountNoPaymentColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AccountNoPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoBankCharge() As String
            Get
                ' The bank-charge account is read without a null guard, like the payment account.
                Return CType(Me(Me.tableAcSupRefundNotePay.AccountNoBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AccountNoBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPayment() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AccountDescPaymentColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AccountDescPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescBankCharge() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AccountDescBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AccountDescBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                ' Job and department IDs and their descriptions have no null guard. Reading any of
                ' them while the cell is DBNull throws InvalidCastException.
                Return CType(Me(Me.tableAcSupRefundNotePay.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentMethodDesc() As String
            Get
                Try 
                    ' The method description is guarded, but AcBillPaymentMethodID is not. A row
                    ' can hold the ID while the description reads as unset.
                    Return CType(Me(Me.tableAcSupRefundNotePay.AcBillPaymentMethodDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcBillPaymentMethodDesc' in table 'AcSupRefundNotePay' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcBillPaymentMethodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentTypeID() As String
            Get
                Try 
                    ' The payment type ID is guarded, so it can be DBNull even when the payment
                    ' method ID is set.
                    Return CType(Me(Me.tableAcSupRefundNotePay.AcBillPaymentTypeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcBillPaymentTypeID' in table 'AcSupRefundNotePay' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcBillPaymentTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcBillPaymentTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.AcBillPaymentTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcBillPaymentTypeDesc' in table 'AcSupRefundNotePay' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcBillPaymentTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPaymentVoid() As String
            Get
                ' IsPaymentVoid is held as text, not Boolean. Nothing here converts it, so callers
                ' must compare the stored string themselves.
                Return CType(Me(Me.tableAcSupRefundNotePay.IsPaymentVoidColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.IsPaymentVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' PaymentDate is guarded, so a line can exist without one. Check the column
                    ' before reading it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentDate' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.PaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentVoidDate() As Date
            Get
                Try 
                    ' Nothing here ties this date to IsPaymentVoid. The two are written
                    ' separately, and either can change without the other.
                    Return CType(Me(Me.tableAcSupRefundNotePay.PaymentVoidDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentVoidDate' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.PaymentVoidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchIsActive() As String
            Get
                ' MatchIsActive is text with no conversion here, like IsPaymentVoid. A DBNull cell
                ' raises InvalidCastException unwrapped.
                Return CType(Me(Me.tableAcSupRefundNotePay.MatchIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.MatchIsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.MatchDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The match document number can be DBNull while MatchItemNo is read unguarded,
                    ' so both must be set before reading a match.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentNo' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.MatchDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.MatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchType' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.MatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchItemNo() As Integer
            Get
                ' MatchItemNo has no null guard, unlike MatchDocumentNo and MatchType. Reading it
                ' while its cell is DBNull throws InvalidCastException.
                Return CType(Me(Me.tableAcSupRefundNotePay.MatchItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.MatchItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalPaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.ItemLocalPaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemLocalPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyPaymentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupRefundNotePay.ItemCurrencyPaymentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.ItemCurrencyPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupRefundNotePay.AcCurrencyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This getter guards against DBNull, but ItemCurrencyRate does not. A row can
                    ' therefore carry a rate while its currency reads as unset.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCurrencyID' in table 'AcSupRefundNotePay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupRefundNotePay.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemReferenceNumberNull() As Boolean
            ' DataRow.IsNull reads the current version of the cell. On a deleted row it throws
            ' instead of returning a result, and so does every getter here.
            Return Me.IsNull(Me.tableAcSupRefundNotePay.ItemReferenceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemReferenceNumberNull()
            ' Convert.DBNull is the same value as DBNull.Value. Writing it goes through the normal
            ' column-change path, so ColumnChanging and ColumnChanged handlers run and an
            ' Unchanged row becomes Modified. It fails if the column does not allow nulls.
            Me(Me.tableAcSupRefundNotePay.ItemReferenceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNotePay.ItemRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemRemark1Null()
            ' After this call, reading ItemRemark1 throws StrongTypingException until a string is
            ' written back.
            Me(Me.tableAcSupRefundNotePay.ItemRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNotePay.ItemRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemRemark2Null()
            ' After this call, reading ItemRemark2 throws StrongTypingException until a string is
            ' written back.
            Me(Me.tableAcSupRefundNotePay.ItemRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNotePay.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Clearing an audit field goes through the same change tracking as any other edit, so
            ' an Unchanged row becomes Modified.
            Me(Me.tableAcSupRefundNotePay.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNotePay.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Test IsCreateDateNull before reading CreateDate after this call, or the getter
            ' throws StrongTypingException.
            Me(Me.tableAcSupRefundNotePay.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNotePay.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' After this call, reading EditBy throws StrongTypingException until a value is
            ' written back.
            Me(Me.tableAcSupRefundNotePay.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupRefundNotePay.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Test IsEditDateNull before reading EditDate after this call, or the getter throws
            ' StrongTypingException.
            Me(Me.tableAcSupRefundNotePay.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21900AcJournalEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcJournalEntryMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcJournalEntryM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcJournalEntryM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcJournalEntryM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableGST() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.IsEnableGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.IsEnableGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountDebitWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountCreditWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountBalanceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountBalanceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountBalanceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountDebitWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountCreditWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountBalanceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountBalanceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountBalanceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountDebitGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountCreditGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountBalanceGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountBalanceGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountBalanceGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountDebitGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountDebitGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountDebitGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountCreditGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalAmountCreditGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentTotalAmountCreditGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDeferredGST() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.IsDeferredGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.IsDeferredGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTDocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcJournalEntryM.GSTDocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.GSTDocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCurrencyID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryM.AcCurrencyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.AcCurrencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.CurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountDebit() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountCredit() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountDebitWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountCreditWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountBalanceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountDebitWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountCreditWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountBalanceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountDebitGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountCreditGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountBalanceGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountBalanceGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountDebitGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountDebitGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountDebitGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountCreditGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalTotalAmountCreditGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryM.DocumentLocalTotalAmountCreditGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcJournalEntryM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.DocumentRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcJournalEntryM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.ExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcJournalEntryM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcJournalEntryM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcJournalEntryM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcJournalEntryM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.DocumentNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcJournalEntryM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcJournalEntryM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcJournalEntryM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcJournalEntryM.EditByColumn)
        End Function
        
    End Class
    
End Class

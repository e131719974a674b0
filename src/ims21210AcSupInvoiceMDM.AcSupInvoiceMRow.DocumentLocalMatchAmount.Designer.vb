Option Strict Off
Option Explicit On

Partial Public Class ims21210AcSupInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupInvoiceMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalMatchAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.DocumentLocalMatchAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.DocumentLocalMatchAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalBalanceAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.DocumentLocalBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.DocumentLocalBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentCurrencyMatchAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.DocumentCurrencyMatchAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentCurrencyMatchAmount' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.DocumentCurrencyMatchAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentCurrencyBalanceAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.DocumentCurrencyBalanceAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentCurrencyBalanceAmount' in table 'AcSupInvoiceM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.DocumentCurrencyBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPurchaseGroupMID() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.AcPurchaseGroupMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcPurchaseGroupMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGSTAdjustmentAmount_SRCA_C() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.DocumentItemGSTAdjustmentAmount_SRCA_CColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.DocumentItemGSTAdjustmentAmount_SRCA_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemLocalGSTAdjustmentAmount_SRCA_C() As Decimal
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.DocumentItemLocalGSTAdjustmentAmount_SRCA_CColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.DocumentItemLocalGSTAdjustmentAmount_SRCA_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.IsAllowExceedCreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowExceedCreditLimit' in table 'AcSupInvoiceM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsAllowExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.IsAllowExceedCreditTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowExceedCreditTerm' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsAllowExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalCreditLimit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.LocalCreditLimitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalCreditLimit' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.LocalCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalBalanceAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.LocalBalanceAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalBalanceAmount' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.LocalBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOutstandingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.LongestOutstandingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongestOutstandingDate' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.LongestOutstandingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOustandingDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.LongestOustandingDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongestOustandingDays' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.LongestOustandingDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.IsExceedCreditTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExceedCreditTerm' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.IsExceedCreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExceedCreditLimit' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TermDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.TermDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermDays' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.TermDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableEInvoiceMYS() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.IsEnableEInvoiceMYSColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsEnableEInvoiceMYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowID() As String
            Get
                Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentStatusID' in table 'AcSupInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentOverallStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentOverallStatusID' in table 'AcSupInvoiceM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.AcEInvoiceDocumentOverallStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateFrom' in table 'AcSupI"& _ 
                            "nvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.ConsolidatedEInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateTo' in table 'AcSupInv"& _ 
                            "oiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.ConsolidatedEInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.ConsolidatedEInvoiceScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceScheduledSubmitDate' in table 'AcSupInvo"& _ 
                            "iceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.ConsolidatedEInvoiceScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateFrom' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateTo' in table 'AcSupInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceEligibleScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleScheduledSubmitDate' in table 'AcSupInvoiceM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceEligibleScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceEligibleRequestRejectDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateFrom' in table 'AcSupInvoic"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceEligibleRequestRejectDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceEligibleRequestRejectDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateTo' in table 'AcSupInvoiceM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceEligibleRequestRejectDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceEligibleCancelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateFrom' in table 'AcSupInvoiceM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceEligibleCancelDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceEligibleCancelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateTo' in table 'AcSupInvoiceM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceEligibleCancelDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsConsolidatedEInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.IsConsolidatedEInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConsolidatedEInvoice' in table 'AcSupInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.IsConsolidatedEInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber_Consolidated() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceDocumentNumber_ConsolidatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber_Consolidated' in table 'AcSupInvoiceM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceDocumentNumber_ConsolidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Supplier' in table 'AcSupInvoiceM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupInvoiceM.EInvoiceRegName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Buyer' in table 'AcSupInvoiceM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupInvoiceM.EInvoiceRegName_BuyerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

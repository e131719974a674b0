Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupCreditNoteMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemExchangeGainLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.DocumentItemExchangeGainLossAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.DocumentItemExchangeGainLossAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPurchaseGroupMID() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.AcPurchaseGroupMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcPurchaseGroupMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTradeBadDebt() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.AccountNoTradeBadDebtColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AccountNoTradeBadDebtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTradeBadDebt() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.AccountDescTradeBadDebtColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AccountDescTradeBadDebtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableEInvoiceMYS() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.IsEnableEInvoiceMYSColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.IsEnableEInvoiceMYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowID() As String
            Get
                Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentStatusID' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentOverallStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentOverallStatusID' in table 'AcSupCreditNoteM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceDocumentOverallStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateFrom' in table 'AcSupCred"& _ 
                            "itNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.ConsolidatedEInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateTo' in table 'AcSupCreditN"& _ 
                            "oteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.ConsolidatedEInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.ConsolidatedEInvoiceScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceScheduledSubmitDate' in table 'AcSupCreditNo"& _ 
                            "teM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.ConsolidatedEInvoiceScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateFrom' in table 'AcSupCreditNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateTo' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleScheduledSubmitDate' in table 'AcSupCreditNoteM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleRequestRejectDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateFrom' in table 'AcSupCreditNote"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleRequestRejectDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleRequestRejectDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateTo' in table 'AcSupCreditNoteM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleRequestRejectDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleCancelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateFrom' in table 'AcSupCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleCancelDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleCancelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateTo' in table 'AcSupCreditNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceEligibleCancelDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsConsolidatedEInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.IsConsolidatedEInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConsolidatedEInvoice' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.IsConsolidatedEInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber_Consolidated() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentNumber_ConsolidatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber_Consolidated' in table 'AcSupCreditNoteM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceDocumentNumber_ConsolidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Supplier' in table 'AcSupCreditNoteM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Buyer' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegTIN_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Supplier' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegTIN_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Supplier' in table 'AcSupCreditNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceSupplierRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierRegType' in table 'AcSupCreditNoteM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceSupplierRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegSSTNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Supplier' in table 'AcSupCreditNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegSSTNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegTourismTaxRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber_Supplier' in table 'AcSupCreditNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegTourismTaxRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegEmail_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Supplier' in table 'AcSupCreditNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegEmail_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.AcEInvoiceSupplierMSICID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID_Supplier' in table 'AcSupCreditNoteM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.AcEInvoiceSupplierMSICID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegBusinessActivityDescription_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription_Supplier' in table 'AcSupC"& _ 
                            "reditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegBusinessActivityDescription_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegTIN_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Buyer' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegTIN_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupCreditNoteM.EInvoiceRegNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Buyer' in table 'AcSupCreditNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupCreditNoteM.EInvoiceRegNumber_BuyerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

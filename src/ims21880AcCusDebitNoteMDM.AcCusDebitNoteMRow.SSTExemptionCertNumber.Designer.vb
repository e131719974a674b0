Option Strict Off
Option Explicit On

Partial Public Class ims21880AcCusDebitNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusDebitNoteMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcCusDebitNoteM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShippingMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.AcShippingMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcShippingMethodID' in table 'AcCusDebitNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.AcShippingMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShippingMethodDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.AcShippingMethodDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcShippingMethodDesc' in table 'AcCusDebitNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.AcShippingMethodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableEInvoiceMYS() As String
            Get
                Return CType(Me(Me.tableAcCusDebitNoteM.IsEnableEInvoiceMYSColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.IsEnableEInvoiceMYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowID() As String
            Get
                Return CType(Me(Me.tableAcCusDebitNoteM.AcEInvoiceDocumentFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.AcEInvoiceDocumentFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.AcEInvoiceDocumentStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentStatusID' in table 'AcCusDebitNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.AcEInvoiceDocumentStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.AcEInvoiceDocumentOverallStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentOverallStatusID' in table 'AcCusDebitNote"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.AcEInvoiceDocumentOverallStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateFrom' in table 'AcCus"& _ 
                            "DebitNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.ConsolidatedEInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateTo' in table 'AcCusDe"& _ 
                            "bitNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.ConsolidatedEInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.ConsolidatedEInvoiceScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceScheduledSubmitDate' in table 'AcCusDebi"& _ 
                            "tNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.ConsolidatedEInvoiceScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateFrom' in table 'AcCusDebitNoteM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateTo' in table 'AcCusDebitNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleScheduledSubmitDate' in table 'AcCusDebitNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleRequestRejectDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateFrom' in table 'AcCusDebitNo"& _ 
                            "teM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleRequestRejectDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleRequestRejectDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateTo' in table 'AcCusDebitNote"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleRequestRejectDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleCancelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateFrom' in table 'AcCusDebitNoteM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleCancelDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleCancelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateTo' in table 'AcCusDebitNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceEligibleCancelDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsConsolidatedEInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.IsConsolidatedEInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConsolidatedEInvoice' in table 'AcCusDebitNoteM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.IsConsolidatedEInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber_Consolidated() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceDocumentNumber_ConsolidatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber_Consolidated' in table 'AcCusDebitNot"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceDocumentNumber_ConsolidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Supplier' in table 'AcCusDebitNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Buyer' in table 'AcCusDebitNoteM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegTIN_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Supplier' in table 'AcCusDebitNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegTIN_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Supplier' in table 'AcCusDebitNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceSupplierRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierRegType' in table 'AcCusDebitNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceSupplierRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegSSTNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Supplier' in table 'AcCusDebitNoteM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegSSTNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegTourismTaxRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber_Supplier' in table 'AcCusDebit"& _ 
                            "NoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegTourismTaxRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegEmail_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Supplier' in table 'AcCusDebitNoteM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegEmail_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.AcEInvoiceSupplierMSICID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID_Supplier' in table 'AcCusDebitNoteM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.AcEInvoiceSupplierMSICID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegBusinessActivityDescription_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription_Supplier' in table 'Ac"& _ 
                            "CusDebitNoteM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegBusinessActivityDescription_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegTIN_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Buyer' in table 'AcCusDebitNoteM' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegTIN_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Buyer' in table 'AcCusDebitNoteM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBuyerRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceBuyerRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBuyerRegType' in table 'AcCusDebitNoteM' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceBuyerRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDebitNoteM.EInvoiceRegSSTNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Buyer' in table 'AcCusDebitNoteM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDebitNoteM.EInvoiceRegSSTNumber_BuyerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

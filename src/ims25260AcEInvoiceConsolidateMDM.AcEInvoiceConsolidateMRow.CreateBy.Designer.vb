Option Strict Off
Option Explicit On

Partial Public Class ims25260AcEInvoiceConsolidateMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcEInvoiceConsolidateMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableEInvoiceMYS() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.IsEnableEInvoiceMYSColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.IsEnableEInvoiceMYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentFlowID() As String
            Get
                Return CType(Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentFlowIDColumn),String)
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentFlowIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentStatusID' in table 'AcEInvoiceConsolidateM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceDocumentOverallStatusID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentOverallStatusIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentOverallStatusID' in table 'AcEInvoiceConsolidat"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceDocumentOverallStatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateFrom' in table 'AcEInvoice"& _ 
                            "ConsolidateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ConsolidatedEInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateTo' in table 'AcEInvoiceCon"& _ 
                            "solidateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ConsolidatedEInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConsolidatedEInvoiceScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.ConsolidatedEInvoiceScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceScheduledSubmitDate' in table 'AcEInvoiceCons"& _ 
                            "olidateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.ConsolidatedEInvoiceScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleSubmitDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateFrom' in table 'AcEInvoiceConsolidateM"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleSubmitDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleSubmitDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateTo' in table 'AcEInvoiceConsolidateM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleScheduledSubmitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleScheduledSubmitDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleScheduledSubmitDate' in table 'AcEInvoiceConsolid"& _ 
                            "ateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleScheduledSubmitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleRequestRejectDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateFrom' in table 'AcEInvoiceConsoli"& _ 
                            "dateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleRequestRejectDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleRequestRejectDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleRequestRejectDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateTo' in table 'AcEInvoiceConsolida"& _ 
                            "teM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleRequestRejectDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleCancelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateFrom' in table 'AcEInvoiceConsolidateM'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleCancelDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceEligibleCancelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleCancelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateTo' in table 'AcEInvoiceConsolidateM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceEligibleCancelDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsConsolidatedEInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.IsConsolidatedEInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConsolidatedEInvoice' in table 'AcEInvoiceConsolidateM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.IsConsolidatedEInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceDocumentNumber_Consolidated() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceDocumentNumber_ConsolidatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber_Consolidated' in table 'AcEInvoiceConsolid"& _ 
                            "ateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceDocumentNumber_ConsolidatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegName_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Supplier' in table 'AcEInvoiceConsolidateM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegName_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegName_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegName_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Buyer' in table 'AcEInvoiceConsolidateM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegName_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegTIN_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Supplier' in table 'AcEInvoiceConsolidateM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegTIN_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Supplier' in table 'AcEInvoiceConsolidateM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceSupplierRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceSupplierRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierRegType' in table 'AcEInvoiceConsolidateM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceSupplierRegTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegSSTNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegSSTNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Supplier' in table 'AcEInvoiceConsolidateM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegSSTNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTourismTaxRegNumber_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegTourismTaxRegNumber_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber_Supplier' in table 'AcEInvoiceCons"& _ 
                            "olidateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegTourismTaxRegNumber_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegEmail_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegEmail_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Supplier' in table 'AcEInvoiceConsolidateM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegEmail_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcEInvoiceSupplierMSICID_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceSupplierMSICID_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceSupplierMSICID_Supplier' in table 'AcEInvoiceConsolidat"& _ 
                            "eM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.AcEInvoiceSupplierMSICID_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegBusinessActivityDescription_Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegBusinessActivityDescription_SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegBusinessActivityDescription_Supplier' in table 'AcEInvoi"& _ 
                            "ceConsolidateM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegBusinessActivityDescription_SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegTIN_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegTIN_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Buyer' in table 'AcEInvoiceConsolidateM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegTIN_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceRegNumber_Buyer() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegNumber_BuyerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Buyer' in table 'AcEInvoiceConsolidateM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceRegNumber_BuyerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceBuyerRegType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcEInvoiceConsolidateM.EInvoiceBuyerRegTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceBuyerRegType' in table 'AcEInvoiceConsolidateM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcEInvoiceConsolidateM.EInvoiceBuyerRegTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

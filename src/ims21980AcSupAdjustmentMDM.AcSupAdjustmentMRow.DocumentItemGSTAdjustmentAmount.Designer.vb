Partial Public Class ims21980AcSupAdjustmentMDM
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcSupAdjustmentMRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemGSTAdjustmentAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemGSTAdjustmentAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemLocalGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemLocalGSTAdjustmentAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemLocalGSTAdjustmentAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemGSTSystemAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemGSTSystemAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemLocalGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemLocalGSTSystemAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemLocalGSTSystemAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemCurrencyAppliedAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemCurrencyAppliedAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemCurrencyAppliedAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentUnappliedCurrencyAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentUnappliedCurrencyAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentUnappliedCurrencyAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemExchangeGainAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemExchangeGainAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemExchangeGainAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemExchangeLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemExchangeLossAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemExchangeLossAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DocumentItemExchangeGainLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.DocumentItemExchangeGainLossAmountColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcSupAdjustmentM.DocumentItemExchangeGainLossAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AccountNoTradeBadDebt() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountNoTradeBadDebtColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.AccountNoTradeBadDebtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AccountDescTradeBadDebt() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AccountDescTradeBadDebtColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.AccountDescTradeBadDebtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SSTExemptionCertNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.SSTExemptionCertNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcSupAdjustmentM' is DB" &
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.IsEnableSLTColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.IsEnableSLTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.IsEnableSVTColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.IsEnableSVTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property IsEnableEInvoiceMYS() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.IsEnableEInvoiceMYSColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.IsEnableEInvoiceMYSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcEInvoiceDocumentFlowID() As String
            Get
                Return CType(Me(Me.tableAcSupAdjustmentM.AcEInvoiceDocumentFlowIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.AcEInvoiceDocumentFlowIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcEInvoiceDocumentStatusID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.AcEInvoiceDocumentStatusIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentStatusID' in table 'AcSupAdjustmentM' is " &
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.AcEInvoiceDocumentStatusIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcEInvoiceDocumentOverallStatusID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.AcEInvoiceDocumentOverallStatusIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcEInvoiceDocumentOverallStatusID' in table 'AcSupAdjustmentM' " &
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.AcEInvoiceDocumentOverallStatusIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ConsolidatedEInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateFrom' in table 'AcSupAdjus" &
                            "tmentM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.ConsolidatedEInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ConsolidatedEInvoiceEligibleSubmitDateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.ConsolidatedEInvoiceEligibleSubmitDateToColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceEligibleSubmitDateTo' in table 'AcSupAdjustm" &
                            "entM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.ConsolidatedEInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ConsolidatedEInvoiceScheduledSubmitDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.ConsolidatedEInvoiceScheduledSubmitDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsolidatedEInvoiceScheduledSubmitDate' in table 'AcSupAdjustme" &
                            "ntM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.ConsolidatedEInvoiceScheduledSubmitDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceEligibleSubmitDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleSubmitDateFromColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateFrom' in table 'AcSupAdjustmentM' is D" &
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleSubmitDateFromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceEligibleSubmitDateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleSubmitDateToColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleSubmitDateTo' in table 'AcSupAdjustmentM' is DBN" &
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleSubmitDateToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceEligibleScheduledSubmitDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleScheduledSubmitDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleScheduledSubmitDate' in table 'AcSupAdjustmentM'" &
                            " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleScheduledSubmitDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceEligibleRequestRejectDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleRequestRejectDateFromColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateFrom' in table 'AcSupAdjustment" &
                            "M' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleRequestRejectDateFromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceEligibleRequestRejectDateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleRequestRejectDateToColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleRequestRejectDateTo' in table 'AcSupAdjustmentM'" &
                            " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleRequestRejectDateToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceEligibleCancelDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleCancelDateFromColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateFrom' in table 'AcSupAdjustmentM' is D" &
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleCancelDateFromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceEligibleCancelDateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleCancelDateToColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceEligibleCancelDateTo' in table 'AcSupAdjustmentM' is DB" &
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcSupAdjustmentM.EInvoiceEligibleCancelDateToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property IsConsolidatedEInvoice() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.IsConsolidatedEInvoiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsConsolidatedEInvoice' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.IsConsolidatedEInvoiceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceDocumentNumber_Consolidated() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceDocumentNumber_ConsolidatedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceDocumentNumber_Consolidated' in table 'AcSupAdjustmentM'" &
                            " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceDocumentNumber_ConsolidatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceRegName_Supplier() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceRegName_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Supplier' in table 'AcSupAdjustmentM' is DBNull" &
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceRegName_SupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceRegName_Buyer() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceRegName_BuyerColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegName_Buyer' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceRegName_BuyerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceRegTIN_Supplier() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceRegTIN_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTIN_Supplier' in table 'AcSupAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceRegTIN_SupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceRegNumber_Supplier() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceRegNumber_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegNumber_Supplier' in table 'AcSupAdjustmentM' is DBN" &
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceRegNumber_SupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceSupplierRegType() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceSupplierRegTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceSupplierRegType' in table 'AcSupAdjustmentM' is DBNull" &
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceSupplierRegTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceRegSSTNumber_Supplier() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceRegSSTNumber_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegSSTNumber_Supplier' in table 'AcSupAdjustmentM' is " &
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceRegSSTNumber_SupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceRegTourismTaxRegNumber_Supplier() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceRegTourismTaxRegNumber_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegTourismTaxRegNumber_Supplier' in table 'AcSupAdjustmen" &
                            "tM' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceRegTourismTaxRegNumber_SupplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property EInvoiceRegEmail_Supplier() As String
            Get
                Try
                    Return CType(Me(Me.tableAcSupAdjustmentM.EInvoiceRegEmail_SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EInvoiceRegEmail_Supplier' in table 'AcSupAdjustmentM' is DBNul" &
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcSupAdjustmentM.EInvoiceRegEmail_SupplierColumn) = value
            End Set
        End Property
    End Class

End Class

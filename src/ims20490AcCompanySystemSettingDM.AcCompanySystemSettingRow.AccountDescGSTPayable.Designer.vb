Option Strict Off
Option Explicit On

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanySystemSettingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors. GeneratedCode marks
        ''' them as output of the typed DataSet generator, so edits made here do not survive
        ''' regeneration. Because the class is Partial, hand-written members can live in a separate
        ''' file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTPayable() As String
            Get
                ' The Try turns an InvalidCastException from reading DBNull into a
                ' StrongTypingException that names the column and table. The original exception is
                ' passed along as the inner exception.
                Try 
                    ' Option Strict is Off, so CType from Object uses the Visual Basic runtime
                    ' conversion. DBNull.Value throws InvalidCastException here. A stored value of
                    ' another type is converted to its text, so an Integer 5 would come back as
                    ' "5".
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTPayableColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is broken with & _ only for line length. The pieces join
                    ' into one sentence at runtime, even where the break falls mid-word.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTPayable' in table 'AcCompanySystemSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Writes go through the DataRow indexer, so they raise ColumnChanging and
                ' ColumnChanged and are checked against the column's own constraints. They move an
                ' Unchanged row to Modified until AcceptChanges or RejectChanges is called.
                ' Between BeginEdit and EndEdit they stay proposed values.
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationIDTransit() As String
            Get
                ' This getter has no Try, unlike AccountDescGSTPayable. A DBNull value therefore
                ' escapes as a bare InvalidCastException rather than a StrongTypingException, and
                ' a caller that catches only StrongTypingException will not see it. Test the
                ' column with the row's IsNull before reading if DBNull is possible.
                Return CType(Me(Me.tableAcCompanySystemSetting.AcLocationIDTransitColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcLocationIDTransitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDescTransit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcLocationDescTransitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDescTransit' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcLocationDescTransitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoPurchaseRoundCent() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseRoundCentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoPurchaseRoundCent' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoPurchaseRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescPurchaseRoundCent() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseRoundCentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescPurchaseRoundCent' in table 'AcCompanySystemSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescPurchaseRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGiftRuleGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGiftRuleGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoGiftRuleGST' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGiftRuleGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGiftRuleGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGiftRuleGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGiftRuleGST' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGiftRuleGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDeferredGSTInput() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoDeferredGSTInputColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoDeferredGSTInput' in table 'AcCompanySystemSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoDeferredGSTInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDeferredGSTInput() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescDeferredGSTInputColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescDeferredGSTInput' in table 'AcCompanySystemSetting'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescDeferredGSTInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsForceAcknowledgeCashSales() As String
            Get
                ' The flag is held as a String and read without a Try, so DBNull surfaces as
                ' InvalidCastException. Compare against the stored text; no Boolean meaning is
                ' applied here.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsForceAcknowledgeCashSalesColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsForceAcknowledgeCashSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusQuotation() As String
            Get
                Try 
                    ' The eight CentRoundOption properties each read their own column, one per
                    ' sales document type. Nothing here makes one fall back to another when it is
                    ' DBNull.
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusQuotationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusQuotation' in table 'AcCompanySystemSetting'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusQuotationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusSalesOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusSalesOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusSalesOrder' in table 'AcCompanySystemSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusSalesOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusDeliveryOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusDeliveryOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusDeliveryOrder' in table 'AcCompanySystemSetti"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusDeliveryOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusDeliveryReturn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusDeliveryReturnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusDeliveryReturn' in table 'AcCompanySystemSetti"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusDeliveryReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusCashSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusCashSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusCashSales' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusCashSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusInvoice' in table 'AcCompanySystemSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusCreditNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusCreditNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusCreditNote' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusCreditNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusDebitNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusDebitNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusDebitNote' in table 'AcCompanySystemSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusDebitNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCostIsDeferredCalculate() As String
            Get
                Try 
                    ' This flag and StockCostDeferredCalculateMethod are separate columns. Nothing
                    ' in this row keeps them consistent with each other.
                    Return CType(Me(Me.tableAcCompanySystemSetting.StockCostIsDeferredCalculateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCostIsDeferredCalculate' in table 'AcCompanySystemSetting'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.StockCostIsDeferredCalculateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCostDeferredCalculateMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.StockCostDeferredCalculateMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCostDeferredCalculateMethod' in table 'AcCompanySystemSett"& _ 
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.StockCostDeferredCalculateMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnablePrefetchRecord() As String
            Get
                Try 
                    ' EnablePrefetchRecord and PrefetchRecordCount are read independently. A
                    ' DBNull in either one throws on its own access, regardless of the other.
                    Return CType(Me(Me.tableAcCompanySystemSetting.EnablePrefetchRecordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnablePrefetchRecord' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnablePrefetchRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrefetchRecordCount() As Integer
            Get
                ' The catch wraps every InvalidCastException from the conversion, not only DBNull.
                ' When a value fails to convert, the message still says DBNull, so check the inner
                ' exception for the real cause.
                Try 
                    ' CType to Integer also goes through the runtime conversion. A numeric string
                    ' such as "25" becomes 25. A Double is rounded to the nearest even Integer, so
                    ' 2.5 becomes 2 and 3.5 becomes 4.
                    Return CType(Me(Me.tableAcCompanySystemSetting.PrefetchRecordCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrefetchRecordCount' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Any Integer is accepted, including 0 and negative values. The only limits are
                ' the column's constraints.
                Me(Me.tableAcCompanySystemSetting.PrefetchRecordCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTCountryID() As String
            Get
                ' No Try here either. DBNull surfaces as InvalidCastException, not
                ' StrongTypingException.
                Return CType(Me(Me.tableAcCompanySystemSetting.GSTCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.GSTCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTBadDebtReliefClaimableMonths() As Integer
            Get
                ' This Integer getter has no Try. DBNull throws InvalidCastException directly.
                ' Zero or negative month counts pass through unchanged because no range is checked
                ' here.
                Return CType(Me(Me.tableAcCompanySystemSetting.GSTBadDebtReliefClaimableMonthsColumn),Integer)
            End Get
            Set
                ' Stored as given, with no bounds applied. Any limit on claimable months has to be
                ' enforced by the caller.
                Me(Me.tableAcCompanySystemSetting.GSTBadDebtReliefClaimableMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTEnabledDeliveryOrderRules() As String
            Get
                ' Returned as raw text. This row does not parse or validate the rules string.
                Return CType(Me(Me.tableAcCompanySystemSetting.GSTEnabledDeliveryOrderRulesColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.GSTEnabledDeliveryOrderRulesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoGSTExpenses' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTExpenses' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDBankCharge() As String
            Get
                ' Reads without a Try, unlike AcTaxIDRealizedGainLoss below. The two tax IDs
                ' therefore report DBNull with different exception types.
                Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBusinessStartupWizardOnStartup() As String
            Get
                ' The startup flag is a String read without a Try. DBNull here raises
                ' InvalidCastException.
                Return CType(Me(Me.tableAcCompanySystemSetting.ShowBusinessStartupWizardOnStartupColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.ShowBusinessStartupWizardOnStartupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableStockControlByPurchaseGroup() As String
            Get
                ' Unlike EnableLocationControl, the two stock-control flags have no Try, so DBNull
                ' in them escapes as InvalidCastException.
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableStockControlByPurchaseGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableStockControlByPurchaseGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableStockControlBySKU() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableStockControlBySKUColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableStockControlBySKUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDRealizedGainLoss() As String
            Get
                Try 
                    ' Wrapped in a Try, so DBNull is reported as a StrongTypingException.
                    ' AcTaxIDBankCharge does not do this.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDRealizedGainLossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDRealizedGainLoss' in table 'AcCompanySystemSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDRealizedGainLossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGSTNoClaimedExpenses() As String
            Get
                Try 
                    ' The GST expense account number and its description are separate columns.
                    ' Setting one does not update the other.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoGSTNoClaimedExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNoGSTNoClaimedExpenses' in table 'AcCompanySystemSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoGSTNoClaimedExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGSTNoClaimedExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescGSTNoClaimedExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGSTNoClaimedExpenses' in table 'AcCompanySystemSettin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescGSTNoClaimedExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableLocationControl() As String
            Get
                Try 
                    ' This flag is grouped with the stock-control options but does use a Try. Its
                    ' DBNull error type differs from EnableStockControlBySKU and
                    ' EnableStockControlByPurchaseGroup.
                    Return CType(Me(Me.tableAcCompanySystemSetting.EnableLocationControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableLocationControl' in table 'AcCompanySystemSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableLocationControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsShowNumberingForStartMenu() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsShowNumberingForStartMenuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShowNumberingForStartMenu' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsShowNumberingForStartMenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SystemMenuOptions() As String
            Get
                Try 
                    ' The menu options are returned as stored text with no parsing. An empty
                    ' string is a value, not DBNull, so it does not throw.
                    Return CType(Me(Me.tableAcCompanySystemSetting.SystemMenuOptionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemMenuOptions' in table 'AcCompanySystemSetting' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SystemMenuOptionsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanySystemSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsNotAllowedChangeQtyDetailInStockTransfer() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsNotAllowedChangeQtyDetailInStockTransferColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsNotAllowedChangeQtyDetailInStockTransferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDPurchaseSST() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDPurchaseSSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDPurchaseSSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSVTOutputControlPending() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSVTOutputControlPendingColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSVTOutputControlPendingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSVTOutputControlPending() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSVTOutputControlPendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSVTOutputControlPending' in table 'AcCompanySyste"& _ 
                            "mSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSVTOutputControlPendingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCostAverageNonCostInputMethod() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.StockCostAverageNonCostInputMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.StockCostAverageNonCostInputMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCostAverageCostTypeFirstEntryOfTheDay() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.StockCostAverageCostTypeFirstEntryOfTheDayColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.StockCostAverageCostTypeFirstEntryOfTheDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableImportLock() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableImportLockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableImportLock' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableImportLockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableDocumentSearchHistory() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableDocumentSearchHistoryColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableDocumentSearchHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePrintControlPurchaseOrder() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnablePrintControlPurchaseOrderColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnablePrintControlPurchaseOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IBankEffectiveDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IBankEffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IBankEffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Shoppe2GoVendor() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.Shoppe2GoVendorColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.Shoppe2GoVendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableReportCustomQuery() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableReportCustomQueryColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableReportCustomQueryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableSearchLimitControl() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SearchLimitControlCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SearchLimitControlCount' in table 'AcCompanySystemSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnforcePasswordComplexityForPOSUser() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnforcePasswordComplexityForPOSUserColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnforcePasswordComplexityForPOSUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableQuantityAlertLevelOnSellForPOS() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellForPOSColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellForPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantityAlertLevelOnSellMethodForPOS() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnSellMethodForPOSColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnSellMethodForPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableReportEmailSchedule() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableReportEmailScheduleColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableReportEmailScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableReportBatchFileExport() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableReportBatchFileExportColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableReportBatchFileExportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableStockExtraField() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableStockExtraFieldColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableStockExtraFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnablePurchaseRequestPostingInStockTransit() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnablePurchaseRequestPostingInStockTransitColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnablePurchaseRequestPostingInStockTransitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsStockAutoGenerateStockID() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockAutoGenerateStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsStockAutoGenerateStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoGenerateStockIDPattern() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AutoGenerateStockIDPatternColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoGenerateStockIDPattern' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AutoGenerateStockIDPatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableCloseCounterMessageOnPOSLogout() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableCloseCounterMessageOnPOSLogoutColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableCloseCounterMessageOnPOSLogoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCode() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.PriceCodeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.PriceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePOSNewMemberInputMemberNumber() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnablePOSNewMemberInputMemberNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnablePOSNewMemberInputMemberNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomerPopUpSearchIncludeMember() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.CustomerPopUpSearchIncludeMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CustomerPopUpSearchIncludeMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDisAllowedSaveEmptyStockDoc() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsDisAllowedSaveEmptyStockDocColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsDisAllowedSaveEmptyStockDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableCreditLimitAndTermForSalesOrder() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableCreditLimitAndTermForSalesOrderColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableCreditLimitAndTermForSalesOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableItemAccumulationForPOS() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableItemAccumulationForPOSColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableItemAccumulationForPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsappMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.WhatsappMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsappMethod' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.WhatsappMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePosEReceipt() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnablePosEReceiptColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnablePosEReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableCustomerLocationControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.EnableCustomerLocationControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableCustomerLocationControl' in table 'AcCompanySystemSettin"& _ 
                            "g' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableCustomerLocationControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableRFIDModuleForPOS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableRFIDModuleForPOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableRFIDModuleForPOS' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableRFIDModuleForPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RFIDModuleType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.RFIDModuleTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RFIDModuleType' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.RFIDModuleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableWhatsappReportSchedule() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableWhatsappReportScheduleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableWhatsappReportSchedule' in table 'AcCompanySystemSetti"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableWhatsappReportScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnablePOSSalesmanCustomerStockBind() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsEnablePOSSalesmanCustomerStockBindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnablePOSSalesmanCustomerStockBind' in table 'AcCompanySyste"& _ 
                            "mSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnablePOSSalesmanCustomerStockBindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableEInvoiceMYS() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableEInvoiceMYSColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableEInvoiceMYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMYSEffectiveFromDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSEffectiveFromDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSEffectiveFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMYSEffectiveToDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSEffectiveToDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMYSProcessFrequency() As Integer
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSProcessFrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSProcessFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EInvoiceMYSConsolidateByDaysAfterMonth() As Integer
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSConsolidateByDaysAfterMonthColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSConsolidateByDaysAfterMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CentRoundOptionCusRefundNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusRefundNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CentRoundOptionCusRefundNote' in table 'AcCompanySystemSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CentRoundOptionCusRefundNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableSearchLimitControlCustomer() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlCustomerColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlCustomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SearchLimitControlCountCustomer() As Integer
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountCustomerColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountCustomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableSearchLimitControlStock() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlStockColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SearchLimitControlCountStock() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountStockColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SearchLimitControlCountStock' in table 'AcCompanySystemSetting"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableSearchLimitControlSupplier() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlSupplierColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableSearchLimitControlSupplierColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits DataSet

    Partial Public Class AcCompanySystemSettingRow
        Inherits DataRow

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code, so
        ''' set breakpoints in the caller when tracing a bad value. The same attribute pair is
        ''' repeated on every property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property SearchLimitControlCountSupplier() As Integer
            Get
                ' There is no Try here, so a DBNull in this column makes the cast throw a bare
                ' InvalidCastException, not a StrongTypingException. An Integer cannot hold
                ' Nothing, so there is no empty value to hand back instead.
                Return CType(Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountSupplierColumn), Integer)
            End Get
            Set(value As Integer)
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events. It also marks an Unchanged row as Modified once the edit
                ' ends, so the change shows up in GetChanges. A value the column type cannot hold
                ' raises ArgumentException.
                Me(Me.tableAcCompanySystemSetting.SearchLimitControlCountSupplierColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CostAdvanceCalculationMethod() As String
            Get
                ' This is an unguarded String read. A DBNull here throws InvalidCastException from
                ' the cast and is never turned into Nothing or an empty string.
                Return CType(Me(Me.tableAcCompanySystemSetting.CostAdvanceCalculationMethodColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.CostAdvanceCalculationMethodColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMIDVolume() As String
            Get
                ' The unit ID is unguarded, but its Desc companion below is guarded. A missing ID
                ' therefore fails with a different exception type than a missing description.
                Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDVolumeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDVolumeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMIDVolumeDesc() As String
            Get
                ' The Try catches only InvalidCastException, which is what the cast raises on
                ' DBNull. Other row errors, such as DeletedRowInaccessibleException on a deleted
                ' row, pass through unchanged.
                Try
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDVolumeDescColumn), String)
                Catch e As InvalidCastException
                    ' The message is split across source lines only for width. The joined text
                    ' names the column and the table, and e stays attached as InnerException, so
                    ' the original cast error is still available.
                    Throw New StrongTypingException("The value for column 'AcStockUOMIDVolumeDesc' in table 'AcCompanySystemSetting' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDVolumeDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockIDMRRental() As String
            Get
                ' This is a guarded read. A null rental stock ID throws StrongTypingException, so
                ' check the column for DBNull first when the setting may be unset.
                Try
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockIDMRRentalColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockIDMRRental' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' If the column has a MaxLength, assigning a longer string raises
                ' ArgumentException from the row and leaves the old value in place.
                Me(Me.tableAcCompanySystemSetting.AcStockIDMRRentalColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMIDMRRental() As String
            Get
                Try
                    ' This pairs with AcStockIDMRRental, but each column is read and guarded on
                    ' its own. One can be DBNull while the other holds a value.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDMRRentalColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMIDMRRental' in table 'AcCompanySystemSetting' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDMRRentalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The minimum-charge stock and unit are separate columns with separate checks. Reading one
        ''' succeeds or fails independently of the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockIDMRMinimumCharge() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockIDMRMinimumChargeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockIDMRMinimumCharge' in table 'AcCompanySystemSetting' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockIDMRMinimumChargeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMIDMRMinimumCharge() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDMRMinimumChargeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMIDMRMinimumCharge' in table 'AcCompanySystemSetting' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDMRMinimumChargeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QuantityAlertLevelOnSellBalanceTypeForPOS() As String
            Get
                ' The quantity alert settings from here on are unguarded Strings. A DBNull in any
                ' of them throws InvalidCastException at the cast.
                Return CType(Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnSellBalanceTypeForPOSColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnSellBalanceTypeForPOSColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOS() As String
            Get
                ' This flag is held as a String, not a Boolean. The accessor does no trimming or
                ' case folding, so comparisons see the stored text exactly.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOSColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellOfflineAllowSalesForPOSColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableWorkshop() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableWorkshopColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableWorkshopColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWSVehicleModelID() As String
            Get
                ' The workshop defaults are guarded even though IsEnableWorkshop is not. The flag
                ' therefore always reads, while the default vehicle model and mechanic may still
                ' be DBNull and throw StrongTypingException.
                Try
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcWSVehicleModelIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcWSVehicleModelID' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcWSVehicleModelIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWSMechanicID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcWSMechanicIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcWSMechanicID' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcWSMechanicIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWSVehicleModelDesc() As String
            Get
                Try
                    ' The ID and its description are separate columns. Setting AcWSVehicleModelID
                    ' does not update this text, so each must be written.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcWSVehicleModelDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcWSVehicleModelDesc' in table 'AcCompanySystemSetting' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcWSVehicleModelDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcWSMechanicName() As String
            Get
                Try
                    ' The mechanic name is not derived from AcWSMechanicID. Writing one column
                    ' leaves the other as it was.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcWSMechanicNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcWSMechanicName' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcWSMechanicNameColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockIDTakeAwayCharge() As String
            Get
                Try
                    ' The take-away charge stock and unit follow the same guarded pattern as the
                    ' rental and minimum-charge pairs. Each throws StrongTypingException on its
                    ' own DBNull.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockIDTakeAwayChargeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockIDTakeAwayCharge' in table 'AcCompanySystemSetting' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockIDTakeAwayChargeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMIDTakeAwayCharge() As String
            Get
                Try
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDTakeAwayChargeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMIDTakeAwayCharge' in table 'AcCompanySystemSetting' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDTakeAwayChargeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsStockIDMandatoryForTran() As String
            Get
                ' This is an unguarded String flag. No default is applied when the column is
                ' empty, so DBNull throws InvalidCastException.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsStockIDMandatoryForTranColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsStockIDMandatoryForTranColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsBlockEmptyStockFromQuotation() As String
            Get
                ' The flag text is returned as stored. Interpreting it is left entirely to the
                ' caller.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsBlockEmptyStockFromQuotationColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsBlockEmptyStockFromQuotationColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableReportFilterMultiSelectAdvanceSearch() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableReportFilterMultiSelectAdvanceSearchColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableReportFilterMultiSelectAdvanceSearchColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceMYSConsolidateMethod() As String
            Get
                ' The method is a free String with no validation here. Any text stored in the
                ' column is returned and accepted on set.
                Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSConsolidateMethodColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSConsolidateMethodColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceMYSConsolidateByDocumentRecordPerBatch() As Integer
            Get
                ' The batch count is returned exactly as stored, with no range check. Zero or a
                ' negative number reaches the caller unchanged, and DBNull throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSConsolidateByDocumentRecordPerBatchColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSConsolidateByDocumentRecordPerBatchColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableQuantityAlertLevelOnSellForSalesOrder() As String
            Get
                ' This is unguarded like the other alert flags. The sales order, PO and SO
                ' variants are independent columns with no cross-check between them.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellForSalesOrderColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellForSalesOrderColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableQuantityAlertLevelOnSellIncludePO() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellIncludePOColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellIncludePOColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableQuantityAlertLevelOnSellIncludeSO() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellIncludeSOColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnSellIncludeSOColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableQuantityAlertLevelOnPurchaseIncludePO() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnPurchaseIncludePOColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnPurchaseIncludePOColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableQuantityAlertLevelOnPurchaseIncludeSO() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnPurchaseIncludeSOColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableQuantityAlertLevelOnPurchaseIncludeSOColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QuantityAlertLevelOnSellPOMethod() As String
            Get
                ' The method text is not validated against the include flags above. It can be set
                ' while the matching flag is off.
                Return CType(Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnSellPOMethodColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnSellPOMethodColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property QuantityAlertLevelOnPurchaseSOMethod() As String
            Get
                ' This is an unguarded String. DBNull throws InvalidCastException rather than
                ' StrongTypingException.
                Return CType(Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnPurchaseSOMethodColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.QuantityAlertLevelOnPurchaseSOMethodColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableRHBDuitNowIntegration() As String
            Get
                ' The integration flag is a plain String column. Reading it has no side effect
                ' beyond the cast.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableRHBDuitNowIntegrationColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableRHBDuitNowIntegrationColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AccountGainAndLossDateMethod() As String
            Get
                ' The date method is stored as text. Nothing here checks it against a fixed set of
                ' values.
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountGainAndLossDateMethodColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AccountGainAndLossDateMethodColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableStockControlByStockDepartment() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableStockControlByStockDepartmentColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableStockControlByStockDepartmentColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockDepartmentID() As String
            Get
                ' The department ID is unguarded while AcStockDepartmentDesc is guarded. The two
                ' fail with different exception types when empty.
                Return CType(Me(Me.tableAcCompanySystemSetting.AcStockDepartmentIDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockDepartmentIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockDepartmentDesc() As String
            Get
                Try
                    ' The description is read independently of AcStockDepartmentID. Changing the
                    ' ID leaves this text unchanged.
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockDepartmentDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockDepartmentDesc' in table 'AcCompanySystemSetting' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcStockDepartmentDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableBatchBarcodeSeparate() As String
            Get
                ' The separate-barcode flag and BatchBarcodeSeparator are independent columns.
                ' Setting one does not validate or clear the other.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableBatchBarcodeSeparateColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableBatchBarcodeSeparateColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property BatchBarcodeSeparator() As String
            Get
                ' The separator is returned untrimmed. An empty string, whitespace or several
                ' characters all pass through as stored.
                Return CType(Me(Me.tableAcCompanySystemSetting.BatchBarcodeSeparatorColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.BatchBarcodeSeparatorColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableAutoNumberMemberCodeForPOS() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableAutoNumberMemberCodeForPOSColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableAutoNumberMemberCodeForPOSColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnablePeppol() As String
            Get
                ' The Peppol flag is unguarded. AcPeppolSubmissionType is read separately and is
                ' not checked against it.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnablePeppolColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnablePeppolColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableMRAPINotification() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableMRAPINotificationColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableMRAPINotificationColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableEInvoiceMYSThresholdMandatory() As String
            Get
                Try
                    ' Unlike the other Is flags in this row, this flag is guarded. It alone raises
                    ' StrongTypingException when unset, so test it for DBNull before reading.
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableEInvoiceMYSThresholdMandatoryColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsEnableEInvoiceMYSThresholdMandatory' in table 'AcCompanySystemSett" & _
                            "ing' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableEInvoiceMYSThresholdMandatoryColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceMYSThresholdMandatoryEffectiveDate() As Date
            Get
                Try
                    ' Date is a value type, so a missing effective date cannot come back as
                    ' Nothing. The guard turns DBNull into StrongTypingException instead of
                    ' returning a default date.
                    Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSThresholdMandatoryEffectiveDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceMYSThresholdMandatoryEffectiveDate' in table 'AcCompanySystem" & _
                            "Setting' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                ' The full Date is stored, including any time of day. Nothing here truncates it to
                ' the date alone.
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSThresholdMandatoryEffectiveDateColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EInvoiceMYSThresholdMandatory() As Decimal
            Get
                Try
                    ' An unset threshold throws rather than reading as 0, so a threshold of zero
                    ' and a missing threshold stay distinct to callers.
                    Return CType(Me(Me.tableAcCompanySystemSetting.EInvoiceMYSThresholdMandatoryColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EInvoiceMYSThresholdMandatory' in table 'AcCompanySystemSetting' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                ' The Decimal is stored as given. No rounding or sign check is applied on set.
                Me(Me.tableAcCompanySystemSetting.EInvoiceMYSThresholdMandatoryColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcPeppolSubmissionType() As String
            Get
                ' The submission type is an unguarded String. DBNull throws InvalidCastException
                ' at the cast.
                Return CType(Me(Me.tableAcCompanySystemSetting.AcPeppolSubmissionTypeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.AcPeppolSubmissionTypeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableGrossProfitCalculation() As String
            Get
                ' The gross profit and sales trend flags are separate columns. Each reads and
                ' writes only its own value.
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableGrossProfitCalculationColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableGrossProfitCalculationColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property IsEnableSalesTrendCalculation() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableSalesTrendCalculationColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableAcCompanySystemSetting.IsEnableSalesTrendCalculationColumn) = value
            End Set
        End Property

    End Class

End Class

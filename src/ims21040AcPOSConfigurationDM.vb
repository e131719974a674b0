' Extends DataSet with a nested typed table whose rows are AcPOSCfgSysSettingRow objects and whose
' read-only properties each return one DataColumn reference held in a field. Calling code takes
' one of these references and uses it to index a row, to test a cell for DBNull, or to read the
' ColumnName for a filter or sort string. No getter computes, validates or links one column to
' another, so the getters can be called in any order and as often as needed. The fields must
' already refer to this table's columns before any getter result is used.
Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPOSCfgSysSettingRow)
        
        ''' <summary>
        ''' Every accessor in this table returns the DataColumn object held in its backing field and
        ''' never searches the Columns collection. If that field has not been assigned, the result
        ''' is Nothing. If a column of the same name is later removed and added again, the accessor
        ''' still returns the old object, not the one now in the table. DebuggerNonUserCode makes
        ''' the debugger step over these getters when only user code is being debugged, so a
        ''' breakpoint inside one may not stop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranTableColumn() As Global.System.Data.DataColumn
            Get
                ' This returns the column definition, not a setting value. To read a value, index
                ' a row of this table with the returned object, as in row(TranTableColumn). That
                ' avoids a name lookup on every read. Filter strings for Select or RowFilter take
                ' the column's ColumnName, not the property name.
                Return Me.columnTranTable
            End Get
        End Property
        
        ''' <summary>
        ''' ItemIncludeTax, sOnGST and dGSTPercent are separate columns, and this table sets no rule
        ''' between them. Reading all three from the same row keeps them consistent with each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemIncludeTaxColumn() As Global.System.Data.DataColumn
            Get
                ' The same DataColumn object comes back on every call. A ColumnChanged handler can
                ' therefore compare e.Column with this reference using Is to tell which setting
                ' changed, with no string comparison.
                Return Me.columnItemIncludeTax
            End Get
        End Property
        
        ''' <summary>
        ''' The Drawer columns are separate settings, and none of these accessors derives one from
        ''' another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrawerCreditCardColumn() As Global.System.Data.DataColumn
            Get
                ' A DataRow indexer given a column that belongs to another table throws
                ' ArgumentException. Copy or Clone of this table creates such columns, so this
                ' reference can only read rows of this same table instance.
                Return Me.columnDrawerCreditCard
            End Get
        End Property
        
        ''' <summary>
        ''' Writing through this reference with row(DrawerCashInOutColumn) = value raises the
        ''' table's ColumnChanging and ColumnChanged events for this column, so any handlers on
        ''' those events run on that write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrawerCashInOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawerCashInOut
            End Get
        End Property
        
        ''' <summary>
        ''' To leave this setting empty, assign DBNull.Value through the returned column.
        ''' row.IsNull(DrawerCashCountColumn) then returns True for that row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrawerCashCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawerCashCount
            End Get
        End Property
        
        ''' <summary>
        ''' The getter does nothing beyond one field read. Calling it inside a loop over many rows
        ''' costs about the same as caching the reference in a local variable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DelHoldControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelHoldControl
            End Get
        End Property
        
        ''' <summary>
        ''' row(AlertPriceColumn, DataRowVersion.Original) reads the value as last accepted, and the
        ''' plain indexer reads the current value. The two differ after an edit until AcceptChanges
        ''' or RejectChanges runs on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AlertPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlertPrice
            End Get
        End Property
        
        ''' <summary>
        ''' The property is ReadOnly, so callers cannot swap the column. The returned object is
        ''' shared, however, so setting its properties, such as ColumnName or DefaultValue, changes
        ''' the column for every row and for every caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidateTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidateTable
            End Get
        End Property
        
        ''' <summary>
        ''' KitchenWaitTime and KitchenProgressTime are independent columns. Nothing here requires
        ''' one to be less than the other, so any ordering between them depends entirely on what the
        ''' row holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KitchenWaitTimeColumn() As Global.System.Data.DataColumn
            Get
                ' A DataView sort string takes the ColumnName. To order rows by this setting, pass
                ' the returned object's ColumnName followed by " DESC", not the property name.
                Return Me.columnKitchenWaitTime
            End Get
        End Property
        
        ''' <summary>
        ''' Pass this column to row.IsNull before reading the cell. Converting a DBNull cell with
        ''' CType or a Convert method throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KitchenProgressTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitchenProgressTime
            End Get
        End Property
        
        ''' <summary>
        ''' KitchenWaitLstPrint, KitchenPrgLstPrint and KitchenWaitLstOrder sit next to the time
        ''' columns above, but each is its own column with its own backing field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KitchenWaitLstPrintColumn() As Global.System.Data.DataColumn
            Get
                ' The column's Ordinal gives its position in Columns. If it is the third column,
                ' Ordinal is 2 and row(2) reads the same cell as row(KitchenWaitLstPrintColumn),
                ' but only until columns are reordered or removed.
                Return Me.columnKitchenWaitLstPrint
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column also carries its DataType, which tells a caller what conversion a
        ''' value read through row(KitchenPrgLstPrintColumn) needs before use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KitchenPrgLstPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitchenPrgLstPrint
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select, given a sort argument built from this column's ColumnName, returns the
        ''' matching rows ordered by this setting without creating a DataView.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KitchenWaitLstOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitchenWaitLstOrder
            End Get
        End Property
        
        ''' <summary>
        ''' AddUserToSM and UserToSm differ in the case of their suffix. Each accessor returns its
        ''' own field, so code that looks a column up by a name string must match that column's own
        ''' ColumnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddUserToSMColumn() As Global.System.Data.DataColumn
            Get
                ' This reference and UserToSmColumn reach two different cells of a row. Copying
                ' one setting into the other has to be done explicitly by the caller.
                Return Me.columnAddUserToSM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserToSmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserToSm
            End Get
        End Property
        
        ''' <summary>
        ''' If the returned column has AllowDBNull set to False, assigning DBNull.Value through it
        ''' throws NoNullAllowedException. Check that flag before clearing this setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtyHoldControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyHoldControl
            End Get
        End Property
        
        ''' <summary>
        ''' The column's DefaultValue fills this cell only when a new row is created. Changing
        ''' DefaultValue later leaves the cells of existing rows as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DisplayLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayLogo
            End Get
        End Property
        
        ''' <summary>
        ''' If this column holds strings and has a MaxLength other than -1, assigning a longer
        ''' string through it throws ArgumentException. Trim text to MaxLength before writing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScrollTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScrollText
            End Get
        End Property
        
        ''' <summary>
        ''' row.HasVersion(DataRowVersion.Original) is False for a newly added row. Reading this
        ''' column with the Original version therefore works only on rows that were loaded or
        ''' accepted; on an added row it throws VersionNotFoundException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCrCardDualReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCrCardDualReceipt
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit on a row, writes through this column go to the Proposed
        ''' version. EndEdit makes them current, and CancelEdit drops them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChgLastQtyControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChgLastQtyControl
            End Get
        End Property
        
        ''' <summary>
        ''' IsCtrlReserveTblBef pairs with TimeReserveBef, and IsCtrlReserveTblAft pairs with
        ''' TimeReserveAft. Keep the Bef and Aft columns matched when editing or reading them,
        ''' because nothing in this table links a flag to its time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCtrlReserveTblBefColumn() As Global.System.Data.DataColumn
            Get
                ' A ColumnChanged handler that must keep the Bef flag and its time in step can
                ' compare e.Column with this reference and with TimeReserveBefColumn to see which
                ' of the two changed.
                Return Me.columnIsCtrlReserveTblBef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCtrlReserveTblAftColumn() As Global.System.Data.DataColumn
            Get
                ' Put the writes to this flag and to TimeReserveAft inside one BeginEdit and
                ' EndEdit on the row. If the second write fails, CancelEdit then undoes both.
                Return Me.columnIsCtrlReserveTblAft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeReserveBefColumn() As Global.System.Data.DataColumn
            Get
                ' row.IsNull on this column and on IsCtrlReserveTblBefColumn can give different
                ' results, because each cell may be DBNull on its own. A reader that needs both
                ' values must test each one.
                Return Me.columnTimeReserveBef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeReserveAftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeReserveAft
            End Get
        End Property
        
        ''' <summary>
        ''' The returned object stays the same as long as the column is not removed. It can be kept
        ''' in a field and reused for every row of this table instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KitchenSendItemAfterPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitchenSendItemAfterPay
            End Get
        End Property
        
        ''' <summary>
        ''' MemPurQtyPerDay holds the quantity and IsMemPurQtyPerDay is a separate column beside it.
        ''' Nothing here makes the quantity depend on the flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemPurQtyPerDayColumn() As Global.System.Data.DataColumn
            Get
                ' DataTable.Compute with an aggregate such as "Max(" &
                ' MemPurQtyPerDayColumn.ColumnName & ")" and an empty filter evaluates over every
                ' row, which matters if the table holds more than one row.
                Return Me.columnMemPurQtyPerDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsMemPurQtyPerDayColumn() As Global.System.Data.DataColumn
            Get
                ' Read this flag and the quantity from the same DataRowVersion. Taking Current for
                ' one and Original for the other can pair a new flag with an old quantity after an
                ' edit that has not been accepted.
                Return Me.columnIsMemPurQtyPerDay
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges returns a copy of the table whose columns are new objects. Read the copy's
        ''' rows through its own column references, not this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowMemConTrxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowMemConTrx
            End Get
        End Property
        
        ''' <summary>
        ''' The column's Caption, unlike its ColumnName, plays no part in filter expressions. A
        ''' label shown for this setting can change without affecting any filter string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowAuditTrackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowAuditTrack
            End Get
        End Property
        
        ''' <summary>
        ''' row.RowState shows that some column changed since the last AcceptChanges but not which
        ''' one. Comparing this column's Current and Original values shows whether this setting was
        ''' the one that changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDisAllowZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDisAllowZero
            End Get
        End Property
        
        ''' <summary>
        ''' The member-discount type columns use the prefixes i and s as they stand. Those prefixes
        ''' are part of each ColumnName, so they must be kept when building filter strings or
        ''' looking columns up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMemDiscNStkPromoTypeColumn() As Global.System.Data.DataColumn
            Get
                ' DataSet.Merge matches columns by ColumnName. An incoming table must use the same
                ' name, prefix included, for its values to land in this column.
                Return Me.columniMemDiscNStkPromoType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMemDiscNPWPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMemDiscNPWPType
            End Get
        End Property
        
        ''' <summary>
        ''' This table enforces no link between a name prefix and the stored type. Read DataType on
        ''' the returned column before choosing a conversion for the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMemDiscNQtyDiscTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMemDiscNQtyDiscType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMemDiscNMixNMatchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMemDiscNMixNMatchType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMemDiscNBuy1Free1TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMemDiscNBuy1Free1Type
            End Get
        End Property
        
        ''' <summary>
        ''' Setting ReadOnly to True on the returned column makes later writes through
        ''' row(iTnPVersionColumn) throw ReadOnlyException, while values already stored still read
        ''' normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iTnPVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTnPVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsKioskDisplayNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsKioskDisplayNotes
            End Get
        End Property
        
        ''' <summary>
        ''' A comparison filter such as ColumnName &amp; " &gt; 0" only behaves numerically if the
        ''' column's DataType is numeric. Check DataType before building one on this setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KioskRefreshTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKioskRefreshTime
            End Get
        End Property
        
        ''' <summary>
        ''' Calling AcceptChanges after rewriting this cell discards its Original value. If the
        ''' earlier state matters, compare Current with Original before accepting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsNewInstallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNewInstall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsVisibleButtonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVisibleButton
            End Get
        End Property
        
        ''' <summary>
        ''' TypedTableBase lets this table be enumerated as AcPOSCfgSysSettingRow objects. This
        ''' column indexes those typed rows the same way it indexes plain DataRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iRefreshRetrieveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniRefreshRetrieve
            End Get
        End Property
        
        ''' <summary>
        ''' sMsgMemDiscExMinPrice and sUseMinPriceForMemDisc are two separate columns. Changing one
        ''' does not change the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMsgMemDiscExMinPriceColumn() As Global.System.Data.DataColumn
            Get
                ' ColumnChanged fires once for each column written. Updating this column and
                ' sUseMinPriceForMemDisc raises two events, each naming its own column in
                ' e.Column.
                Return Me.columnsMsgMemDiscExMinPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sUseMinPriceForMemDiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsUseMinPriceForMemDisc
            End Get
        End Property
        
        ''' <summary>
        ''' sCheckUserCreditOnHold, sCheckUserCredit and iTypeCheckUserCredit are three separate
        ''' columns. A row can hold any combination of them, because this table enforces none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCheckUserCreditOnHoldColumn() As Global.System.Data.DataColumn
            Get
                ' Test each of the three credit columns with row.IsNull on its own. One cell
                ' holding a value says nothing about whether the other two hold DBNull.
                Return Me.columnsCheckUserCreditOnHold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCheckUserCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCheckUserCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iTypeCheckUserCreditColumn() As Global.System.Data.DataColumn
            Get
                ' A DataView RowFilter built from this column's ColumnName narrows the rows shown
                ' but leaves the table's stored values unchanged. It can be set and reset freely.
                Return Me.columniTypeCheckUserCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DepositTypeColumn() As Global.System.Data.DataColumn
            Get
                ' If Unique is set to True on the returned column, storing the same value in two
                ' rows throws ConstraintException. This applies when the table holds more than one
                ' row.
                Return Me.columnDepositType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sSMTrxTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsSMTrxType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sSMItemPromptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsSMItemPrompt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sEnableMultiVoucherColumn() As Global.System.Data.DataColumn
            Get
                ' Readers that go through this column object keep working if the ColumnName is
                ' renamed. Filter strings still holding the old name then throw EvaluateException
                ' when they are evaluated.
                Return Me.columnsEnableMultiVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sAlertMemDateIsDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsAlertMemDateIsDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsSalesPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSalesPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsGoSalesAfterSelectTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsGoSalesAfterSelectTable
            End Get
        End Property
        
        ''' <summary>
        ''' sOnGST and dGSTPercent are independent columns. This getter places no limit on the range
        ''' of a stored percent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sOnGSTColumn() As Global.System.Data.DataColumn
            Get
                ' row(sOnGSTColumn) and row(dGSTPercentColumn) only read the stored cells. Any
                ' figure built from the two is computed by the caller, and that caller also
                ' decides how to treat DBNull in either cell.
                Return Me.columnsOnGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dGSTPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndGSTPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCheckHoldSaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCheckHoldSale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCheckClockOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCheckClockOut
            End Get
        End Property
        
        ''' <summary>
        ''' sTrackNum, sTrackStart, sTrackEnd, sTrackColumn and sFieldSeparator form one group. The
        ''' sMTrack columns further down form a second group with the same shape. The two groups
        ''' have separate backing fields, so editing one group never touches the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sTrackNumColumn() As Global.System.Data.DataColumn
            Get
                ' A filter can name both sTrackNum and sMTrackNum by their ColumnName values. Each
                ' name refers to its own cell in the same row, so a condition can test both groups
                ' at once.
                Return Me.columnsTrackNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sTrackStartColumn() As Global.System.Data.DataColumn
            Get
                ' The start and end cells come back exactly as stored. Nothing here checks that
                ' start precedes end or that either lies within the text being cut, so a caller
                ' that slices text must check both.
                Return Me.columnsTrackStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sTrackEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsTrackEnd
            End Get
        End Property
        
        ''' <summary>
        ''' The column is named sTrackColumn, and the property adds the usual Column suffix, giving
        ''' sTrackColumnColumn. Its backing field is columnsTrackColumn. When searching by name,
        ''' drop the trailing Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sTrackColumnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsTrackColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sFieldSeparatorColumn() As Global.System.Data.DataColumn
            Get
                ' Test this cell with row.IsNull before using it as a separator. CStr on a DBNull
                ' value throws InvalidCastException.
                Return Me.columnsFieldSeparator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sOnlyAllowSwipeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsOnlyAllowSwipe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowRefundBillColumn() As Global.System.Data.DataColumn
            Get
                ' Each permission column here is read on its own. This table sets no precedence
                ' when, for example, IsAllowRefundBill and IsAllowZeroPayment are both set in a
                ' row.
                Return Me.columnIsAllowRefundBill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowZeroPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowZeroPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowOutOfStockOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowOutOfStockOrder
            End Get
        End Property
        
        ''' <summary>
        ''' sCreditCardStart and sCreditCardEnd are separate columns, and nothing here requires the
        ''' start to come before the end. sCreditCardColumn and sCreditCardSeparator, further down,
        ''' belong with these two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCreditCardStartColumn() As Global.System.Data.DataColumn
            Get
                ' Because start and end are separate cells, a pair such as 5 for the start and 3
                ' for the end can be stored and read back unchanged. Any check on the pair belongs
                ' to the code that uses it.
                Return Me.columnsCreditCardStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCreditCardEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCreditCardEnd
            End Get
        End Property
        
        ''' <summary>
        ''' Reading this flag applies no masking to values read through the card-range columns. Any
        ''' masking happens in code that reads this cell and acts on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsMaskCardNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMaskCardNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMTrackNumColumn() As Global.System.Data.DataColumn
            Get
                ' This getter and sTrackNumColumn return different DataColumn objects. A
                ' ColumnChanged handler comparing e.Column with Is can therefore tell the two
                ' track groups apart.
                Return Me.columnsMTrackNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMTrackStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMTrackStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMTrackEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMTrackEnd
            End Get
        End Property
        
        ''' <summary>
        ''' This accessor follows the same naming as sTrackColumnColumn: the column is sMTrackColumn
        ''' and the property name ends in Column twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMTrackColumnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMTrackColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMFieldSeparatorColumn() As Global.System.Data.DataColumn
            Get
                ' Changing this separator leaves sFieldSeparator as it was. Set both if the two
                ' groups must split the same way.
                Return Me.columnsMFieldSeparator
            End Get
        End Property
        
        ''' <summary>
        ''' The column is sCreditCardColumn. As with the track columns, the property name repeats
        ''' Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCreditCardColumnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCreditCardColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sCreditCardSeparatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsCreditCardSeparator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sUseDefaultDiscountColumn() As Global.System.Data.DataColumn
            Get
                ' ColumnChanging fires before the new value is stored. A handler can reject a new
                ' value for this setting by throwing, or replace it through e.ProposedValue.
                Return Me.columnsUseDefaultDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsForceDiscountReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsForceDiscountReason
            End Get
        End Property
        
        ''' <summary>
        ''' BusinessCutOffTime and BusinessCutOffDate are stored in two columns. A full cutoff point
        ''' needs both values from the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BusinessCutOffTimeColumn() As Global.System.Data.DataColumn
            Get
                ' Read both cutoff cells from the same DataRowVersion in one pass. A time taken
                ' from Current and a date taken from Original would make a cutoff that the row
                ' never held.
                Return Me.columnBusinessCutOffTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BusinessCutOffDateColumn() As Global.System.Data.DataColumn
            Get
                ' If the column's DataType is DateTime, its DateTimeMode decides whether values
                ' written through it are treated as local, UTC or unspecified when the table is
                ' serialized.
                Return Me.columnBusinessCutOffDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsDivertPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDivertPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompulsoryCancelItemReasonColumn() As Global.System.Data.DataColumn
            Get
                ' This getter enforces nothing. Whether a cancel reason is required depends on
                ' code that reads this cell and acts on it.
                Return Me.columnCompulsoryCancelItemReason
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive, so cardStartcharColumn can also be
        ''' written CardStartCharColumn in calling code. The ColumnName string used in filter
        ''' strings is a separate value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cardStartcharColumn() As Global.System.Data.DataColumn
            Get
                ' Taking the ColumnName from this object when building a filter avoids retyping
                ' the mixed-case name, so a typo cannot surface later as an EvaluateException.
                Return Me.columncardStartchar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cardEndCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncardEndChar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cardNumCharColumn() As Global.System.Data.DataColumn
            Get
                ' Reading the Num char cell neither reads nor adjusts the Start, End or Name char
                ' cells. Each of the four is read and written on its own.
                Return Me.columncardNumChar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cardNameCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncardNameChar
            End Get
        End Property
        
        ''' <summary>
        ''' sManualReadFr and sManualReadTo form a range pair. sMManualReadFr and sMManualReadTo
        ''' form a second pair with separate fields. This table checks neither pair's order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sManualReadFrColumn() As Global.System.Data.DataColumn
            Get
                ' For a stored pair such as 10 for Fr and 4 for To, both cells read back as 10 and
                ' 4. A caller that needs Fr at or below To must compare the two values itself.
                Return Me.columnsManualReadFr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sManualReadToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsManualReadTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMManualReadFrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMManualReadFr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sMManualReadToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsMManualReadTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LoginBackgroundPicPathColumn() As Global.System.Data.DataColumn
            Get
                ' The cell returns whatever value was stored. Nothing here checks that it names an
                ' existing file, so a reader must handle a missing path or a DBNull cell.
                Return Me.columnLoginBackgroundPicPath
            End Get
        End Property
        
        ''' <summary>
        ''' IsEnableCCTV, CCTVIntegrationMethod, CCTVMonitorFileName and CCTVPrinterName are four
        ''' independent columns. Nothing here clears or ignores the other three when IsEnableCCTV is
        ''' off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableCCTVColumn() As Global.System.Data.DataColumn
            Get
                ' Code that honours this flag must test it first and skip the other three CCTV
                ' columns itself, since those cells keep their values whatever the flag holds.
                Return Me.columnIsEnableCCTV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CCTVIntegrationMethodColumn() As Global.System.Data.DataColumn
            Get
                ' A DataView with RowStateFilter set to ModifiedCurrent lists rows that changed
                ' since AcceptChanges, which shows whether this or another setting in the row was
                ' edited.
                Return Me.columnCCTVIntegrationMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CCTVMonitorFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCTVMonitorFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CCTVPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCTVPrinterName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrintByQtyColumn() As Global.System.Data.DataColumn
            Get
                ' ReadOnly on this property stops callers from replacing the column reference, not
                ' from writing cells. row(PrintByQtyColumn) = value still changes the stored
                ' setting.
                Return Me.columnPrintByQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InCardMechantIdColumn() As Global.System.Data.DataColumn
            Get
                ' Calling code must use the spelling InCardMechantIdColumn as it stands, because
                ' Visual Basic resolves only that exact identifier, ignoring case, to this
                ' property.
                Return Me.columnInCardMechantId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsBillDiscColumn() As Global.System.Data.DataColumn
            Get
                ' This accessor, like the others, returns its field unchanged. When IsBillDisc is
                ' needed in a filter, take the ColumnName from the returned object so that a
                ' rename of the column carries through.
                Return Me.columnIsBillDisc
            End Get
        End Property
        
    End Class
    
End Class

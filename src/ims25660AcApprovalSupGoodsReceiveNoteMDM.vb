' Lets code test and clear individual columns of a typed DataSet detail row without working with
' DBNull directly. Each IsXNull function asks the base DataRow whether the column's current value
' is DBNull. Each SetXNull sub writes Global.System.Convert.DBNull into that same column. Every
' column object comes from the row's table reference, so these members depend on the row keeping
' the schema it was created with. The calls share the row's storage: after a SetXNull, the
' matching IsXNull returns True until a new value is written or the change is rejected.
Partial Public Class ims25660AcApprovalSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet

    Partial Public Class AcApprovalSupGoodsReceiveNoteDRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Returns True only when CreateBy holds DBNull in the row's default version. For a freshly
        ''' created row that has not been assigned a value, the result therefore follows the
        ''' column's DefaultValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCreateByNull() As Boolean
            ' Passing the DataColumn object rather than a column name skips the name lookup on
            ' each call. It also ties the check to this exact column of the owning table.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.CreateByColumn)
        End Function

        ''' <summary>
        ''' Clears CreateBy by storing DBNull through the row indexer. On an Unchanged row this
        ''' moves RowState to Modified, so a later DataAdapter update sees the field as changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCreateByNull()
            ' The assignment raises the table's ColumnChanging and ColumnChanged events before the
            ' value settles. Whether DBNull is accepted depends on the column's AllowDBNull
            ' setting.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.CreateByColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull and a stored DateTime.MinValue are different here. A row holding MinValue returns
        ''' False, and only a true DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsCreateDateNull() As Boolean
            ' Reading with IsNull raises no events and leaves RowState as it is. It can be called
            ' freely, for example inside a ColumnChanged handler.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.CreateDateColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull to CreateDate during a BeginEdit goes into the proposed version.
        ''' IsCreateDateNull then sees it at once, because the default version is Proposed while an
        ''' edit is open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetCreateDateNull()
            ' If RejectChanges is called after this line, the row's original CreateDate comes
            ' back. IsCreateDateNull then reports on that restored value.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: EditBy holds a value, SetEditByNull runs, and this returns True. After
        ''' AcceptChanges, DBNull also becomes the original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsEditByNull() As Boolean
            ' On a row in the Deleted state, the default version cannot be read, so this call
            ' throws DeletedRowInaccessibleException rather than returning False.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.EditByColumn)
        End Function

        ''' <summary>
        ''' On a row with RowState Added the state stays Added. Only Unchanged rows become Modified
        ''' when this write happens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetEditByNull()
            ' A Detached row, one built from the table but not yet added, accepts the write
            ' without any RowState change.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.EditByColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' To learn whether EditDate was null before edits, this check is not enough. The base
        ''' IsNull overload with DataRowVersion.Original reads the original instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsEditDateNull() As Boolean
            ' The column reference comes from the table field at each call, so the row must still
            ' belong to the table whose schema defined EditDate.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.EditDateColumn)
        End Function

        ''' <summary>
        ''' Setting EditDate to DBNull on a Deleted row throws DeletedRowInaccessibleException, just
        ''' like the read in IsEditDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetEditDateNull()
            ' The change becomes part of the row's pending changes. DataSet.GetChanges includes
            ' this row until AcceptChanges runs.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.EditDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A zero in AcTaxID is a stored value and returns False. Only DBNull counts as null, so a
        ''' zero identifier is not treated as missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcTaxIDNull() As Boolean
            ' No conversion or cast happens here, so this check works whatever CLR type the
            ' AcTaxID column uses.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcTaxIDColumn)
        End Function

        ''' <summary>
        ''' Use this instead of assigning Nothing to clear AcTaxID. This method always writes the
        ''' DBNull that DataRow uses to mark a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcTaxIDNull()
            ' ColumnChanging handlers see DBNull as the proposed value. Any handler that reads it
            ' as a number must test for DBNull first.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcTaxIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether AcTariffID currently holds DBNull. The result is independent of AcTaxID,
        ''' since each column keeps its own value in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcTariffIDNull() As Boolean
            ' The row's default version decides the answer: Current normally, Proposed inside an
            ' edit. This matches what the indexer would read.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcTariffIDColumn)
        End Function

        ''' <summary>
        ''' Clearing AcTariffID touches only this column. Other columns keep their values, and
        ''' RowState changes as described for the other setters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcTariffIDNull()
            ' If the DataSet enforces constraints and this column takes part in a relation, the
            ' write can fail a constraint check. The outcome depends on the table's configuration.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcTariffIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A barcode column that was never filled reads DBNull. This lets callers tell that case
        ''' from a row where a barcode was stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockBarcodeNull() As Boolean
            ' Reads through the DataColumn instance, so the answer stays consistent with ItemArray
            ' and with the typed table's column set.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.StockBarcodeColumn)
        End Function

        ''' <summary>
        ''' Example: StockBarcode holds a code, SetStockBarcodeNull runs, and IsStockBarcodeNull now
        ''' returns True while RowState is Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockBarcodeNull()
            ' Writing DBNull can change the row's position in a DataView sorted or filtered on
            ' StockBarcode. Views react to ColumnChanged.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.StockBarcodeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only for DBNull in ItemRemark3. The companion remark columns are checked
        ''' separately, if at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsItemRemark3Null() As Boolean
            ' Testing for null has no side effects, so calling this repeatedly in a loop over rows
            ' is harmless.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemRemark3Column)
        End Function

        ''' <summary>
        ''' Clears the third remark column. The write follows the same DataRow rules as every other
        ''' setter here, including events and RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetItemRemark3Null()
            ' A DataView filter such as "ItemRemark3 IS NULL" will match this row once the write
            ' completes.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemRemark3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' RequestItemDiscountType may be a code column. Zero stays a value and returns False, and
        ''' only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRequestItemDiscountTypeNull() As Boolean
            ' Looks up the column through the table field, the same object used when the detail
            ' table's columns were built.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.RequestItemDiscountTypeColumn)
        End Function

        ''' <summary>
        ''' After this write, a later RejectChanges returns RequestItemDiscountType to its last
        ''' accepted value. No separate undo is needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRequestItemDiscountTypeNull()
            ' The assignment is a single indexer set. Any ColumnChanging handler can still replace
            ' the proposed DBNull by changing e.ProposedValue.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.RequestItemDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes a missing RequestItemTaxInput from a stored zero. Example: 0 returns
        ''' False, and DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsRequestItemTaxInputNull() As Boolean
            ' Uses the same IsNull(DataColumn) overload as every other check here, so null-testing
            ' behaves identically across columns.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.RequestItemTaxInputColumn)
        End Function

        ''' <summary>
        ''' Clears RequestItemTaxInput. On an Unchanged row this flags the row as Modified for the
        ''' next save.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetRequestItemTaxInputNull()
            ' If AllowDBNull is False for this column, the DBNull write is rejected rather than
            ' silently stored.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.RequestItemTaxInputColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ItemApprovalStatus being DBNull is a separate state from any stored status value. This
        ''' function is the way to detect it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsItemApprovalStatusNull() As Boolean
            ' Reads the proposed value during an open edit, so a status cleared inside BeginEdit
            ' shows as null before EndEdit.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemApprovalStatusColumn)
        End Function

        ''' <summary>
        ''' Clears the status. Because ItemApprovalPerformedDate and ItemApprovalRemark have their
        ''' own setters, clearing one leaves the other two untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetItemApprovalStatusNull()
            ' The ColumnChanged event fires after DBNull is stored. Bound controls refresh from
            ' there.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemApprovalStatusColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A date column: DateTime.MinValue or any stored date returns False. Only DBNull returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsItemApprovalPerformedDateNull() As Boolean
            ' On a Deleted row this throws, so code scanning a table that may contain deleted rows
            ' should check RowState first.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemApprovalPerformedDateColumn)
        End Function

        ''' <summary>
        ''' Resets ItemApprovalPerformedDate to DBNull. The original version is kept until
        ''' AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetItemApprovalPerformedDateNull()
            ' The write marks the row changed even when the rest of the row is untouched.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemApprovalPerformedDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only for DBNull in ItemApprovalRemark.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsItemApprovalRemarkNull() As Boolean
            ' Same default-version rule as the other checks: Current normally, Proposed during an
            ' open edit.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemApprovalRemarkColumn)
        End Function

        ''' <summary>
        ''' Clears the approval remark through the row indexer, with the usual events and RowState
        ''' update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetItemApprovalRemarkNull()
            ' Wrapping several SetXNull calls between BeginEdit and EndEdit defers validation
            ' until EndEdit. Each change becomes visible to IsXNull immediately.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.ItemApprovalRemarkColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The first and second description columns are checked separately. True here says nothing
        ''' about StockDescription2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockDescription1Null() As Boolean
            ' Reads column StockDescription1 of the owning table by object reference.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.StockDescription1Column)
        End Function

        ''' <summary>
        ''' Clears StockDescription1 only. StockDescription2 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockDescription1Null()
            ' A DataView sorted on this column treats DBNull as the lowest value, so the row may
            ' move to the top after the write.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.StockDescription1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when StockDescription2 holds DBNull in the default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockDescription2Null() As Boolean
            ' Works without converting the value, so it cannot throw a cast error the way reading
            ' a typed value might.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.StockDescription2Column)
        End Function

        ''' <summary>
        ''' Clears StockDescription2. On an Added row the state stays Added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockDescription2Null()
            ' ColumnChanging and ColumnChanged fire with this column as e.Column.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.StockDescription2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A rate of 0 is a value and returns False. Example: 0 gives False, and after
        ''' SetStockUOMRateNull it gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockUOMRateNull() As Boolean
            ' The numeric type of StockUOMRate does not matter here, because IsNull compares
            ' against DBNull directly.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.StockUOMRateColumn)
        End Function

        ''' <summary>
        ''' Clearing the rate leaves any columns that depend on it unchanged. DataRow does not
        ''' recompute stored values in other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockUOMRateNull()
            ' Columns whose Expression refers to StockUOMRate are re-evaluated by the table after
            ' this write.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.StockUOMRateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The ID columns for brand, category, group, color, size and the three user-defined groups
        ''' each have their own check. This one covers only AcStockBrandID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockBrandIDNull() As Boolean
            ' A stored ID of 0 returns False, and only DBNull returns True.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockBrandIDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockBrandID. The matching AcStockBrandDesc column is a separate field and is
        ''' not cleared by this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockBrandIDNull()
            ' If a DataRelation uses this column as a child key, a DBNull child key is allowed by
            ' ForeignKeyConstraint and does not need a parent row.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockBrandIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports DBNull in AcStockCategoryID only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockCategoryIDNull() As Boolean
            ' Follows the same default-version read as the other checks, so the answer inside an
            ' edit reflects the proposed value.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockCategoryIDColumn)
        End Function

        ''' <summary>
        ''' Clears the category ID. AcStockCategoryDesc keeps its value unless
        ''' SetAcStockCategoryDescNull is also called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockCategoryIDNull()
            ' Storing DBNull raises the column events, and a handler can still change the proposed
            ' value.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockCategoryIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when AcStockGroupID is DBNull, and False for any stored ID including 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockGroupIDNull() As Boolean
            ' Reads without changing RowState or raising events.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockGroupIDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockGroupID. On an Unchanged row, RowState becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockGroupIDNull()
            ' The write goes to the proposed version during an open edit and to the current
            ' version otherwise.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockGroupIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockColorID for DBNull only. The color description is tested by
        ''' IsAcStockColorDescNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockColorIDNull() As Boolean
            ' Throws on a Deleted row, as every check here does, because the default version is
            ' unavailable.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockColorIDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockColorID without touching AcStockColorDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockColorIDNull()
            ' A DataView filtered on this column re-evaluates the row after the ColumnChanged
            ' event.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockColorIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether AcStockSizeID holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockSizeIDNull() As Boolean
            ' Uses the size ID column object from the owning table.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockSizeIDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockSizeID. RejectChanges restores the prior value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockSizeIDNull()
            ' The column's AllowDBNull setting decides whether DBNull is accepted here.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockSizeIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each of the three user-defined group IDs has its own check. This one tests only
        ''' AcStockUDGroup1ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUDGroup1IDNull() As Boolean
            ' A stored 0 returns False, and only DBNull returns True.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup1IDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUDGroup1ID. The other two group IDs keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUDGroup1IDNull()
            ' ColumnChanging and ColumnChanged fire for AcStockUDGroup1ID.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup1IDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockUDGroup2ID for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUDGroup2IDNull() As Boolean
            ' Reads through the same IsNull(DataColumn) overload.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup2IDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUDGroup2ID only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUDGroup2IDNull()
            ' On an Unchanged row this marks the row Modified.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup2IDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockUDGroup3ID for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUDGroup3IDNull() As Boolean
            ' Reads without side effects.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup3IDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUDGroup3ID only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUDGroup3IDNull()
            ' The write is visible through IsAcStockUDGroup3IDNull immediately.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup3IDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only when StockArticleNo holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockArticleNoNull() As Boolean
            ' Reads the default version of StockArticleNo.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.StockArticleNoColumn)
        End Function

        ''' <summary>
        ''' Clears StockArticleNo through the indexer, so events fire and RowState updates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockArticleNoNull()
            ' AllowDBNull on StockArticleNo decides whether this write is accepted.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.StockArticleNoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only for DBNull in StockISBN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockISBNNull() As Boolean
            ' Uses the StockISBN column object from the owning table.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.StockISBNColumn)
        End Function

        ''' <summary>
        ''' Clears StockISBN. RejectChanges brings back the last accepted value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockISBNNull()
            ' A DataView sorted on StockISBN may reposition the row after this write.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.StockISBNColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the base UOM ID column. It is independent of StockUOMRate and the UOM description
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUOMIDBaseIDNull() As Boolean
            ' A stored 0 returns False, and only DBNull returns True.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUOMIDBaseIDColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUOMIDBaseID without changing StockUOMRate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUOMIDBaseIDNull()
            ' The column events fire with AcStockUOMIDBaseID as the changed column.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUOMIDBaseIDColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockUOMDesc for DBNull. AcStockUOMDescBase is checked separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUOMDescNull() As Boolean
            ' Reads the default version without side effects.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUOMDescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUOMDesc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUOMDescNull()
            ' On an Unchanged row, RowState becomes Modified.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUOMDescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockUOMDescBase for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUOMDescBaseNull() As Boolean
            ' Uses the IsNull(DataColumn) overload.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUOMDescBaseColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUOMDescBase only. AcStockUOMDesc keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUOMDescBaseNull()
            ' Visible to IsAcStockUOMDescBaseNull at once, even inside an open edit.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUOMDescBaseColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the brand description. It can be DBNull while AcStockBrandID holds a value, or the
        ''' other way round.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockBrandDescNull() As Boolean
            ' Reads without raising events.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockBrandDescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockBrandDesc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockBrandDescNull()
            ' The column's AllowDBNull setting decides whether DBNull is accepted.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockBrandDescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockCategoryDesc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockCategoryDescNull() As Boolean
            ' Throws on a Deleted row, like the other checks.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockCategoryDescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockCategoryDesc. The category ID is unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockCategoryDescNull()
            ' Column events fire for AcStockCategoryDesc.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockCategoryDescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockGroupDesc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockGroupDescNull() As Boolean
            ' Reads the default version of AcStockGroupDesc.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockGroupDescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockGroupDesc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockGroupDescNull()
            ' RejectChanges restores the previous group description.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockGroupDescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockColorDesc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockColorDescNull() As Boolean
            ' Uses the color description column from the owning table.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockColorDescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockColorDesc. AcStockColorID is unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockColorDescNull()
            ' On an Unchanged row this marks the row Modified.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockColorDescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockSizeDesc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockSizeDescNull() As Boolean
            ' Reads without changing RowState.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockSizeDescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockSizeDesc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockSizeDescNull()
            ' Column events fire for AcStockSizeDesc.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockSizeDescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockUDGroup1Desc. It is independent of AcStockUDGroup1ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUDGroup1DescNull() As Boolean
            ' Reads the default version.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup1DescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUDGroup1Desc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUDGroup1DescNull()
            ' AllowDBNull decides whether this write is accepted.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup1DescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockUDGroup2Desc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUDGroup2DescNull() As Boolean
            ' Uses the IsNull(DataColumn) overload.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup2DescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUDGroup2Desc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUDGroup2DescNull()
            ' The write is immediately visible to the matching check.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup2DescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AcStockUDGroup3Desc for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAcStockUDGroup3DescNull() As Boolean
            ' Throws on a Deleted row.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup3DescColumn)
        End Function

        ''' <summary>
        ''' Clears AcStockUDGroup3Desc only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAcStockUDGroup3DescNull()
            ' On an Unchanged row, RowState becomes Modified.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AcStockUDGroup3DescColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored False is a value and returns False. Only DBNull returns True, so a row can be
        ''' "not serial-numbered" or "unknown".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsStockIsSerialNumberNull() As Boolean
            ' Reads without converting the value, so no Boolean cast is attempted.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.StockIsSerialNumberColumn)
        End Function

        ''' <summary>
        ''' Clears StockIsSerialNumber to DBNull rather than False. The unknown state stays distinct
        ''' from a stored False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetStockIsSerialNumberNull()
            ' Column events fire for StockIsSerialNumber.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.StockIsSerialNumberColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AccountDescItem for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAccountDescItemNull() As Boolean
            ' Reads the default version of AccountDescItem.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AccountDescItemColumn)
        End Function

        ''' <summary>
        ''' Clears AccountDescItem through the indexer, with events and a RowState update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub SetAccountDescItemNull()
            ' RejectChanges restores the previous AccountDescItem.
            Me(Me.tableAcApprovalSupGoodsReceiveNoteD.AccountDescItemColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests AccountDescGST for DBNull, independently of AccountDescItem.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function IsAccountDescGSTNull() As Boolean
            ' Reads without side effects. On a Deleted row it throws, like every other check here.
            Return Me.IsNull(Me.tableAcApprovalSupGoodsReceiveNoteD.AccountDescGSTColumn)
        End Function
    End Class
End Class

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysSettingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull. An empty string, a zero or False in
        ''' this column is a value and returns False, so callers that treat a blank track position
        ''' as unset must test for that as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssTrackStartNull() As Boolean
            ' IsNull reads the row's default version. That is the proposed value while an edit
            ' opened with BeginEdit is still pending, and the current value otherwise.
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sTrackStartColumn)
        End Function
        
        ''' <summary>
        ''' DBNull is written through the ordinary row indexer, so column-changing events fire as
        ''' for any other value. If the column has AllowDBNull set to False, the clear is rejected
        ''' with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsTrackStartNull()
            ' On an attached row in the Unchanged state this write marks the row Modified, so a
            ' data adapter sends the cleared setting as an update when the table is saved.
            ' RejectChanges restores the value that was there before.
            Me(Me.tableAcPOSCfgSysSetting.sTrackStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sTrackStart and sTrackEnd are separate columns, and these methods read or write only
        ''' their own column. Clearing one end therefore leaves the other set. Code that uses the
        ''' pair as a range has to check both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssTrackEndNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sTrackEndColumn)
        End Function
        
        ''' <summary>
        ''' Clears only sTrackEnd; sTrackStart and sTrackColumn keep whatever values they hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsTrackEndNull()
            Me(Me.tableAcPOSCfgSysSetting.sTrackEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when sTrackColumn is DBNull. This check is independent of the start and end
        ''' checks, so all three can disagree on the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssTrackColumnNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sTrackColumnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsTrackColumnNull()
            Me(Me.tableAcPOSCfgSysSetting.sTrackColumnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A separator stored as an empty string is not null here and returns False. Only DBNull
        ''' counts as missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssFieldSeparatorNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sFieldSeparatorColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the separator does not touch the track positions, so a row can still hold start
        ''' and end values with no separator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsFieldSeparatorNull()
            Me(Me.tableAcPOSCfgSysSetting.sFieldSeparatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The swipe-only setting and the manual-read range columns are stored independently.
        ''' Clearing this one leaves sManualReadFr and sManualReadTo as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssOnlyAllowSwipeNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sOnlyAllowSwipeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsOnlyAllowSwipeNull()
            Me(Me.tableAcPOSCfgSysSetting.sOnlyAllowSwipeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes "not set" from an explicit value. A stored False returns False here, just
        ''' as a stored True does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAllowRefundBillNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsAllowRefundBillColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAllowRefundBillNull()
            Me(Me.tableAcPOSCfgSysSetting.IsAllowRefundBillColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A zero-payment setting holding False is a value, not a null. This returns True only when
        ''' nothing has been stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAllowZeroPaymentNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsAllowZeroPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAllowZeroPaymentNull()
            Me(Me.tableAcPOSCfgSysSetting.IsAllowZeroPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each allow-rule column (refund bill, zero payment, out-of-stock order) has its own null
        ''' state. Clearing one does not clear the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsAllowOutOfStockOrderNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsAllowOutOfStockOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsAllowOutOfStockOrderNull()
            Me(Me.tableAcPOSCfgSysSetting.IsAllowOutOfStockOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sCreditCardStart, sCreditCardEnd, sCreditCardColumn and sCreditCardSeparator form one
        ''' layout group, but each has its own null check. A partly filled group reports False for
        ''' some members and True for others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssCreditCardStartNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sCreditCardStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsCreditCardStartNull()
            Me(Me.tableAcPOSCfgSysSetting.sCreditCardStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As with the track pair, clearing the end position leaves sCreditCardStart in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssCreditCardEndNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sCreditCardEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsCreditCardEndNull()
            Me(Me.tableAcPOSCfgSysSetting.sCreditCardEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull returns True. A masking flag stored as False is a real setting and returns
        ''' False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsMaskCardNumNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsMaskCardNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsMaskCardNumNull()
            Me(Me.tableAcPOSCfgSysSetting.IsMaskCardNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The sM columns are a second, separate set from the sTrack columns. Nothing in these
        ''' methods copies or clears values between the two sets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMTrackNumNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sMTrackNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMTrackNumNull()
            Me(Me.tableAcPOSCfgSysSetting.sMTrackNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing or checking sMTrackStart has no effect on sTrackStart, even though the names
        ''' differ by one letter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMTrackStartNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sMTrackStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMTrackStartNull()
            Me(Me.tableAcPOSCfgSysSetting.sMTrackStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sMTrackEnd is checked on its own. A row can have sMTrackStart set while this returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMTrackEndNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sMTrackEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMTrackEndNull()
            Me(Me.tableAcPOSCfgSysSetting.sMTrackEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sMTrackColumn is distinct from sTrackColumn. Both calls are needed to know whether
        ''' either layout has a column value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMTrackColumnNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sMTrackColumnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMTrackColumnNull()
            Me(Me.tableAcPOSCfgSysSetting.sMTrackColumnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sMFieldSeparator is independent of sFieldSeparator. An empty separator string is a value
        ''' and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMFieldSeparatorNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sMFieldSeparatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMFieldSeparatorNull()
            Me(Me.tableAcPOSCfgSysSetting.sMFieldSeparatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sCreditCardColumn may be null while the start and end positions are set. Callers that
        ''' read the whole layout must test each member.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssCreditCardColumnNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sCreditCardColumnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsCreditCardColumnNull()
            Me(Me.tableAcPOSCfgSysSetting.sCreditCardColumnColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the credit-card separator leaves the other credit-card layout columns as they
        ''' are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssCreditCardSeparatorNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sCreditCardSeparatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsCreditCardSeparatorNull()
            Me(Me.tableAcPOSCfgSysSetting.sCreditCardSeparatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sUseDefaultDiscount and IsForceDiscountReason are separate columns. Clearing one
        ''' discount rule leaves the other in effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssUseDefaultDiscountNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sUseDefaultDiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsUseDefaultDiscountNull()
            Me(Me.tableAcPOSCfgSysSetting.sUseDefaultDiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull returns True. A stored False for the discount-reason rule is a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsForceDiscountReasonNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsForceDiscountReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsForceDiscountReasonNull()
            Me(Me.tableAcPOSCfgSysSetting.IsForceDiscountReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' BusinessCutOffTime and BusinessCutOffDate are stored in two columns. Clearing the time
        ''' leaves the date, so a row can hold a date with no time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBusinessCutOffTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.BusinessCutOffTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBusinessCutOffTimeNull()
            Me(Me.tableAcPOSCfgSysSetting.BusinessCutOffTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for the date column. A row with a null date can still carry a cut-off
        ''' time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBusinessCutOffDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.BusinessCutOffDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBusinessCutOffDateNull()
            Me(Me.tableAcPOSCfgSysSetting.BusinessCutOffDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The divert flag is checked alone. Its null state says nothing about the CCTV printer
        ''' name column further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsDivertPrinterNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsDivertPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsDivertPrinterNull()
            Me(Me.tableAcPOSCfgSysSetting.IsDivertPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A reason setting stored as an empty string returns False. Only DBNull is treated as
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompulsoryCancelItemReasonNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.CompulsoryCancelItemReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompulsoryCancelItemReasonNull()
            Me(Me.tableAcPOSCfgSysSetting.CompulsoryCancelItemReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' cardStartchar, cardEndChar, cardNumChar and cardNameChar each keep their own null state,
        ''' and these methods never set one from another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscardStartcharNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.cardStartcharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcardStartcharNull()
            Me(Me.tableAcPOSCfgSysSetting.cardStartcharColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing or checking the end character does not involve cardStartchar.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscardEndCharNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.cardEndCharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcardEndCharNull()
            Me(Me.tableAcPOSCfgSysSetting.cardEndCharColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscardNumCharNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.cardNumCharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcardNumCharNull()
            Me(Me.tableAcPOSCfgSysSetting.cardNumCharColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscardNameCharNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.cardNameCharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcardNameCharNull()
            Me(Me.tableAcPOSCfgSysSetting.cardNameCharColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' sManualReadFr and sManualReadTo bound one range but are separate columns. Clearing one
        ''' end leaves the other, so both must be checked before the range is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssManualReadFrNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sManualReadFrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsManualReadFrNull()
            Me(Me.tableAcPOSCfgSysSetting.sManualReadFrColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when sManualReadTo holds DBNull. A zero is a value and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssManualReadToNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sManualReadToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsManualReadToNull()
            Me(Me.tableAcPOSCfgSysSetting.sManualReadToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The sM manual-read pair is independent of the sManualRead pair, and clearing one pair
        ''' leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMManualReadFrNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sMManualReadFrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMManualReadFrNull()
            Me(Me.tableAcPOSCfgSysSetting.sMManualReadFrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssMManualReadToNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.sMManualReadToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsMManualReadToNull()
            Me(Me.tableAcPOSCfgSysSetting.sMManualReadToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty path string is a value, not a null. Only DBNull makes this return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoginBackgroundPicPathNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.LoginBackgroundPicPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoginBackgroundPicPathNull()
            Me(Me.tableAcPOSCfgSysSetting.LoginBackgroundPicPathColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The enable flag and the CCTV detail columns (integration method, monitor file name,
        ''' printer name) are cleared separately. Clearing the flag leaves the details in the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableCCTVNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsEnableCCTVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableCCTVNull()
            Me(Me.tableAcPOSCfgSysSetting.IsEnableCCTVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row can report the integration method as null while IsEnableCCTV still holds a value.
        ''' Callers must check each column they read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCCTVIntegrationMethodNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.CCTVIntegrationMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCCTVIntegrationMethodNull()
            Me(Me.tableAcPOSCfgSysSetting.CCTVIntegrationMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The monitor file name is checked without regard to the enable flag or the integration
        ''' method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCCTVMonitorFileNameNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.CCTVMonitorFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCCTVMonitorFileNameNull()
            Me(Me.tableAcPOSCfgSysSetting.CCTVMonitorFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the CCTV printer name leaves IsDivertPrinter and the other CCTV columns as they
        ''' were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCCTVPrinterNameNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.CCTVPrinterNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCCTVPrinterNameNull()
            Me(Me.tableAcPOSCfgSysSetting.CCTVPrinterNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero or False for PrintByQty is a value and returns False. Only DBNull returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrintByQtyNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.PrintByQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrintByQtyNull()
            Me(Me.tableAcPOSCfgSysSetting.PrintByQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' InCardMechantId and InCardMode are separate columns with separate null checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInCardMechantIdNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.InCardMechantIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInCardMechantIdNull()
            Me(Me.tableAcPOSCfgSysSetting.InCardMechantIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsBillDisc and BillDiscExclItemDisc are independent columns. Clearing the bill-discount
        ''' flag does not clear the exclusion setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsBillDiscNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.IsBillDiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsBillDiscNull()
            Me(Me.tableAcPOSCfgSysSetting.IsBillDiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when BillDiscExclItemDisc is DBNull, whatever IsBillDisc holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillDiscExclItemDiscNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.BillDiscExclItemDiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillDiscExclItemDiscNull()
            Me(Me.tableAcPOSCfgSysSetting.BillDiscExclItemDiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull returns True; an empty or zero card mode counts as a stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInCardModeNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysSetting.InCardModeColumn)
        End Function
        
    End Class
    
End Class

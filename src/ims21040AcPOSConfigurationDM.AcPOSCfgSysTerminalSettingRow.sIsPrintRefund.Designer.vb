Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysTerminalSettingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor. A StrongTypingException
        ''' thrown here is reported at the caller's line rather than inside the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsPrintRefund() As String
            Get
                Try 
                    ' The row indexer returns Object, and under Option Strict Off the value is
                    ' converted here. For a String column that already holds text, this only
                    ' changes the static type. On a deleted row the indexer itself throws before
                    ' any conversion runs.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintRefundColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' An unset column holds DBNull, and converting DBNull to String raises
                    ' InvalidCastException. It is rethrown here as StrongTypingException, with the
                    ' cast failure kept as the inner exception. Code that catches
                    ' InvalidCastException around this getter will therefore never see it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsPrintRefund' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer checks the value against the column, including
                ' its type, MaxLength and AllowDBNull. It raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified. Inside BeginEdit
                ' the new value stays proposed until EndEdit.
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsPrintDepositCollection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDepositCollectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is joined at compile time, so the split point carries no
                    ' meaning. The text always names DBNull, while the inner exception holds the
                    ' actual cast failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsPrintDepositCollection' in table 'AcPOSCfgSysTerminalSetti"& _ 
                            "ng' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintDepositCollectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsUseCashCount() As String
            Get
                Try 
                    ' The flag is stored as text, not Boolean, and this getter does no parsing.
                    ' Callers compare the returned string themselves, and any text the column
                    ' accepts can come back.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsUseCashCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsUseCashCount' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsUseCashCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsPrintCashCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintCashCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsPrintCashCount' in table 'AcPOSCfgSysTerminalSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintCashCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sCounterStatus() As String
            Get
                Try 
                    ' The status is free text to this accessor, and nothing here limits which
                    ' values may be written or read.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sCounterStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCounterStatus' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sCounterStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterOpenBy() As String
            Get
                Try 
                    ' The opener is read as stored text. A row with no opener set throws
                    ' StrongTypingException here, not an empty string.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.CounterOpenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterOpenBy' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.CounterOpenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterOpenTime() As Date
            Get
                Try 
                    ' A DBNull cell cannot become a Date, so this getter throws rather than
                    ' returning Date.MinValue. No default is substituted, and callers cannot use
                    ' this property to test whether an open time was ever recorded.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.CounterOpenTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterOpenTime' in table 'AcPOSCfgSysTerminalSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.CounterOpenTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterCloseBy() As String
            Get
                Try 
                    ' This behaves like the opener field: DBNull throws rather than yielding an
                    ' empty string.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.CounterCloseByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterCloseBy' in table 'AcPOSCfgSysTerminalSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.CounterCloseByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterCloseTime() As Date
            Get
                Try 
                    ' Like the open time, this throws StrongTypingException when the cell is
                    ' DBNull. Neither Nothing nor Date.MinValue can be read back as a marker for
                    ' an unset close time.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.CounterCloseTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterCloseTime' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.CounterCloseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterOpenAmount() As Decimal
            Get
                Try 
                    ' Decimal is a value type, so a DBNull cell cannot come back as zero; reading
                    ' an empty amount throws instead. A stored 0 and a missing amount are distinct
                    ' states of the row, and only the first can be read through this property.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.CounterOpenAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterOpenAmount' in table 'AcPOSCfgSysTerminalSetting' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' This setter does no rounding. A caller passing 10.005 hands exactly 10.005 to
                ' the column, so any currency precision rule has to be applied before the
                ' assignment.
                Me(Me.tableAcPOSCfgSysTerminalSetting.CounterOpenAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsForceCashCount() As String
            Get
                Try 
                    ' Like the other flags this is plain text with no parsing. Whether a cash
                    ' count is forced depends entirely on how callers compare the string.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.IsForceCashCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsForceCashCount' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.IsForceCashCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterPrefix() As String
            Get
                Try 
                    ' The prefix is returned exactly as stored. No trimming or padding is applied,
                    ' so leading or trailing spaces reach the caller unchanged.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.CounterPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterPrefix' in table 'AcPOSCfgSysTerminalSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.CounterPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sIsPrintEOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintEODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsPrintEOD' in table 'AcPOSCfgSysTerminalSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sIsPrintEODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardTerminalId() As String
            Get
                Try 
                    ' The identifier is passed through untouched; empty text and DBNull are
                    ' different cases, and only DBNull throws.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.InCardTerminalIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardTerminalId' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.InCardTerminalIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardSecureCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.InCardSecureCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardSecureCode' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.InCardSecureCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sDisplayParity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayParityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sDisplayParity' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.sDisplayParityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InCardMacAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.InCardMacAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardMacAddress' in table 'AcPOSCfgSysTerminalSetting' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.InCardMacAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProgramName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.ProgramNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProgramName' in table 'AcPOSCfgSysTerminalSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.ProgramNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProgramParamValue() As String
            Get
                Try 
                    ' Parameter text is returned verbatim. Any splitting or parsing of its
                    ' contents happens outside this accessor.
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalSetting.ProgramParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProgramParamValue' in table 'AcPOSCfgSysTerminalSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalSetting.ProgramParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsPayCloseNull() As Boolean
            ' DataRow.IsNull returns True only for DBNull, so an empty string counts as a value.
            ' Call a check like this before reading a typed property of the same column, because
            ' those getters throw on DBNull.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.IsPayCloseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsPayCloseNull()
            ' Convert.DBNull is DBNull.Value. Storing it counts as a write like any other: it
            ' raises the column change events and marks the row Modified. If the column disallows
            ' nulls, the assignment raises NoNullAllowedException instead.
            Me(Me.tableAcPOSCfgSysTerminalSetting.IsPayCloseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJobNoNull() As Boolean
            ' This checks only for DBNull in the job number column. An empty string reports False.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.JobNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJobNoNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.JobNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsLinkDrawerNull() As Boolean
            ' Test this before reading the link flag, for the same DBNull reason as the other
            ' checks.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDrawerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsLinkDrawerNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDrawerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrawerPortNull() As Boolean
            ' The port value is only checked for DBNull here. Whether its text names a usable port
            ' is not examined.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.DrawerPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrawerPortNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.DrawerPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrawerCommandNull() As Boolean
            ' The command is only checked for presence. Its content is not inspected here.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.DrawerCommandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrawerCommandNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.DrawerCommandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsLinkDisplayNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsLinkDisplayNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.IsLinkDisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplay1Null() As Boolean
            ' Each display line has its own null state. A null first line says nothing about the
            ' second.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.Display1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplay1Null()
            Me(Me.tableAcPOSCfgSysTerminalSetting.Display1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplay2Null() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.Display2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplay2Null()
            Me(Me.tableAcPOSCfgSysTerminalSetting.Display2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplayResetNull() As Boolean
            ' This is independent of the two display lines; clearing them leaves this column as it
            ' was.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.DisplayResetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplayResetNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayResetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplayClose1Null() As Boolean
            ' The close lines are tracked apart from the open lines, so each pair is checked
            ' separately.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplayClose1Null()
            Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplayClose2Null() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplayClose2Null()
            Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayClose2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplayPortNull() As Boolean
            ' A DBNull port reports True even when the link flag above holds a value. The two
            ' columns are not tied together by this class.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.DisplayPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplayPortNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.DisplayPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReceiptPrintingNull() As Boolean
            ' This reports True only for DBNull. Any stored text, including text meaning off,
            ' reports False.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.ReceiptPrintingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReceiptPrintingNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.ReceiptPrintingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStartupScreenNull() As Boolean
            ' This checks only for DBNull, so any stored screen text, even an empty string,
            ' reports False.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.StartupScreenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStartupScreenNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.StartupScreenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShutDownWinNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.ShutDownWinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShutDownWinNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.ShutDownWinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMenuNull() As Boolean
            ' Clearing the menu with the setter below makes this return True again, until another
            ' value is written.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.MenuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMenuNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.MenuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOpeningAmtNull() As Boolean
            ' Test this before reading the opening amount. A cleared amount is DBNull, not 0, and
            ' the two must stay distinct for the check to mean anything.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.OpeningAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOpeningAmtNull()
            ' This clears the opening amount rather than zeroing it. Afterwards the null check
            ' above returns True, while a row holding 0 returns False.
            Me(Me.tableAcPOSCfgSysTerminalSetting.OpeningAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAutoLockUserNull() As Boolean
            ' This checks only for DBNull, independent of the other columns. It reports nothing
            ' about the other lock or counter fields.
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.AutoLockUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAutoLockUserNull()
            Me(Me.tableAcPOSCfgSysTerminalSetting.AutoLockUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The method name is "Is" followed by the column name IsRetail and then "Null", matching
        ''' the other checks, which is why "Is" appears twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsRetailNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysTerminalSetting.IsRetailColumn)
        End Function
        
    End Class
    
End Class

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgAcDefAccRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRequestUploadByNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgAcDefAcc.RequestUploadByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRequestUploadByNull()
            Me(Me.tableAcPOSCfgAcDefAcc.RequestUploadByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRequestUploadDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgAcDefAcc.RequestUploadDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRequestUploadDateNull()
            Me(Me.tableAcPOSCfgAcDefAcc.RequestUploadDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastUploadDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgAcDefAcc.LastUploadDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastUploadDateNull()
            Me(Me.tableAcPOSCfgAcDefAcc.LastUploadDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPOSCfgSysSettingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPOSCfgSysSetting As AcPOSCfgSysSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSCfgSysSetting = CType(Me.Table,AcPOSCfgSysSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysSetting.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownCounter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DownCounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownCounter' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DownCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownHost() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysSetting.DownHostColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DownHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Downport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DownportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Downport' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DownportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownDbName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DownDbNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownDbName' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DownDbNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DownUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownUserName' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DownUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DownPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.DownPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownPassword' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.DownPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpCounter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UpCounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpCounter' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UpCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UpHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpHost' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UpHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpPort' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UpPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpDbName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UpDbNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpDbName' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UpDbNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UpUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpUserName' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UpUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.UpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpPassword' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.UpPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KioskPassMain() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KioskPassMainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KioskPassMain' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KioskPassMainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KioskPassExit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.KioskPassExitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KioskPassExit' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.KioskPassExitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRoundCent() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsRoundCentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRoundCent' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPayPrintMulti() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsPayPrintMultiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPayPrintMulti' in table 'AcPOSCfgSysSetting' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsPayPrintMultiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTable' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsWeighing() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.IsWeighingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsWeighing' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.IsWeighingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightPrefixAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightPrefixAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightPrefixAmt' in table 'AcPOSCfgSysSetting' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightPrefixAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightPrefixQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightPrefixQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightPrefixQty' in table 'AcPOSCfgSysSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightPrefixQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightAmtDec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightAmtDecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightAmtDec' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightAmtDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightPrefixFrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightPrefixFromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightPrefixFrom' in table 'AcPOSCfgSysSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightPrefixFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightPrefixTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightPrefixToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightPrefixTo' in table 'AcPOSCfgSysSetting' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightPrefixToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightBarcodeFrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightBarcodeFromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightBarcodeFrom' in table 'AcPOSCfgSysSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightBarcodeFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightBarcodeTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightBarcodeToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightBarcodeTo' in table 'AcPOSCfgSysSetting' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightBarcodeToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightQtyAmtTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightQtyAmtToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightQtyAmtTo' in table 'AcPOSCfgSysSetting' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightQtyAmtToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightQtyAmtFrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightQtyAmtFromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightQtyAmtFrom' in table 'AcPOSCfgSysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightQtyAmtFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightQtyDec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.WeightQtyDecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightQtyDec' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.WeightQtyDecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpIsAllowDiff() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.PwpIsAllowDiffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpIsAllowDiff' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.PwpIsAllowDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpDiffQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.PwpDiffQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpDiffQty' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.PwpDiffQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpIsAllowSame() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.PwpIsAllowSameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpIsAllowSame' in table 'AcPOSCfgSysSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.PwpIsAllowSameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysSetting.Tax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1' in table 'AcPOSCfgSysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysSetting.Tax1Column) = value
            End Set
        End Property
        
    End Class
    
End Class

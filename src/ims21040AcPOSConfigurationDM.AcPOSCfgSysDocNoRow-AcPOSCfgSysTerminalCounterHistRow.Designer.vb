Option Strict Off
Option Explicit On

Partial Public Class ims21040AcPOSConfigurationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPOSCfgSysDocNoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSCfgSysDocNo = CType(Me.Table,AcPOSCfgSysDocNoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Terminal() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.TerminalColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentGroup() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.DocumentGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.DocumentGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentType() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.DocumentTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.DocumentTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastNumber() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.LastNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.LastNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcPOSCfgSysDocNo.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysDocNo.EditDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPOSCfgSysParamRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPOSCfgSysParam As AcPOSCfgSysParamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSCfgSysParam = CType(Me.Table,AcPOSCfgSysParamDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysParam.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParamCode() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysParam.ParamCodeColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.ParamCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.ParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParamValue' in table 'AcPOSCfgSysParam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.ParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysParam.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcPOSCfgSysParam.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.CurrentVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentVersion' in table 'AcPOSCfgSysParam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.CurrentVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpgradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.UpgradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpgradeDate' in table 'AcPOSCfgSysParam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.UpgradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iCenterClientSocketParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.iCenterClientSocketParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCenterClientSocketParamValue' in table 'AcPOSCfgSysParam' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.iCenterClientSocketParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductSerialKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.ProductSerialKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductSerialKey' in table 'AcPOSCfgSysParam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.ProductSerialKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductCoverSerialKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.ProductCoverSerialKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductCoverSerialKey' in table 'AcPOSCfgSysParam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.ProductCoverSerialKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductCoverExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.ProductCoverExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductCoverExpiryDate' in table 'AcPOSCfgSysParam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.ProductCoverExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysParam.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AcPOSCfgSysParam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysParam.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParamValueNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.ParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParamValueNull()
            Me(Me.tableAcPOSCfgSysParam.ParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrentVersionNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.CurrentVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrentVersionNull()
            Me(Me.tableAcPOSCfgSysParam.CurrentVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpgradeDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.UpgradeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpgradeDateNull()
            Me(Me.tableAcPOSCfgSysParam.UpgradeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiCenterClientSocketParamValueNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.iCenterClientSocketParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiCenterClientSocketParamValueNull()
            Me(Me.tableAcPOSCfgSysParam.iCenterClientSocketParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductSerialKeyNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.ProductSerialKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductSerialKeyNull()
            Me(Me.tableAcPOSCfgSysParam.ProductSerialKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductCoverSerialKeyNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.ProductCoverSerialKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductCoverSerialKeyNull()
            Me(Me.tableAcPOSCfgSysParam.ProductCoverSerialKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductCoverExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.ProductCoverExpiryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductCoverExpiryDateNull()
            Me(Me.tableAcPOSCfgSysParam.ProductCoverExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysParam.RemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarkNull()
            Me(Me.tableAcPOSCfgSysParam.RemarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcPOSCfgSysReportPathRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPOSCfgSysReportPath As AcPOSCfgSysReportPathDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSCfgSysReportPath = CType(Me.Table,AcPOSCfgSysReportPathDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysReportPath.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysReportPath.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysReportPath.TitleColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysReportPath.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SPName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysReportPath.SPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPName' in table 'AcPOSCfgSysReportPath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysReportPath.SPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysReportPath.ReportPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportPath' in table 'AcPOSCfgSysReportPath' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysReportPath.ReportPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSPNameNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysReportPath.SPNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSPNameNull()
            Me(Me.tableAcPOSCfgSysReportPath.SPNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReportPathNull() As Boolean
            Return Me.IsNull(Me.tableAcPOSCfgSysReportPath.ReportPathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReportPathNull()
            Me(Me.tableAcPOSCfgSysReportPath.ReportPathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPOSCfgSysTerminalCounterHistRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcPOSCfgSysTerminalCounterHist As AcPOSCfgSysTerminalCounterHistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcPOSCfgSysTerminalCounterHist = CType(Me.Table,AcPOSCfgSysTerminalCounterHistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcClientSocketID() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.AcClientSocketIDColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.AcClientSocketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Terminal() As String
            Get
                Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.TerminalColumn),String)
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sCounterStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.sCounterStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCounterStatus' in table 'AcPOSCfgSysTerminalCounterHist' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.sCounterStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterOpenBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterOpenBy' in table 'AcPOSCfgSysTerminalCounterHist' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterOpenTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterOpenTime' in table 'AcPOSCfgSysTerminalCounterHist' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterOpenTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterCloseBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterCloseBy' in table 'AcPOSCfgSysTerminalCounterHist' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CounterCloseTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CounterCloseTime' in table 'AcPOSCfgSysTerminalCounterHist' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcPOSCfgSysTerminalCounterHist.CounterCloseTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

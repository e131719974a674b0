Option Strict Off
Option Explicit On

Partial Public Class ims20490AcCompanySystemSettingDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCompanySystemSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustomerDefaultPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CustomerDefaultPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerDefaultPrice' in table 'AcCompanySystemSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CustomerDefaultPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnabledBatchPostingPOSCashSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsEnabledBatchPostingPOSCashSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnabledBatchPostingPOSCashSales' in table 'AcCompanySystemSe"& _ 
                            "tting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnabledBatchPostingPOSCashSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CostValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostValue' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CostValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.CostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostCode' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.CostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnableAuditTrail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.EnableAuditTrailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnableAuditTrail' in table 'AcCompanySystemSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.EnableAuditTrailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPriceMarkupOption() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.StockPriceMarkupOptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockPriceMarkupOption' in table 'AcCompanySystemSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.StockPriceMarkupOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDDimension() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDDimensionColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDDimensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeight() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeightColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeighingType() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeighingTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeighingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDDimensionDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDDimensionDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDDimensionDesc' in table 'AcCompanySystemSetting' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDDimensionDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeightDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeightDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDWeightDesc' in table 'AcCompanySystemSetting' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeightDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMIDWeighingTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeighingTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDWeighingTypeDesc' in table 'AcCompanySystemSetting'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcStockUOMIDWeighingTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AutoCheckNewVersionOption() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AutoCheckNewVersionOptionColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AutoCheckNewVersionOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsNotifyForNewVersion() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsNotifyForNewVersionColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsNotifyForNewVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsNotifyForNewBuild() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsNotifyForNewBuildColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsNotifyForNewBuildColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsNotifyForNewHotfix() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsNotifyForNewHotfixColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsNotifyForNewHotfixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewVersionNotifyOption() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.NewVersionNotifyOptionColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.NewVersionNotifyOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowedPerformUpgrade() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsAllowedPerformUpgradeColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsAllowedPerformUpgradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowedPerformUpdate() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsAllowedPerformUpdateColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsAllowedPerformUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowedPerformHotfix() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsAllowedPerformHotfixColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsAllowedPerformHotfixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SVTEffectiveFromDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.SVTEffectiveFromDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SVTEffectiveFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SVTEffectiveToDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.SVTEffectiveToDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SVTEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SVTFillingFrequency() As Integer
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.SVTFillingFrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SVTFillingFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDServiceChargeSVT() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDServiceChargeSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDServiceChargeSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SLTEffectiveFromDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.SLTEffectiveFromDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SLTEffectiveFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SLTEffectiveToDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.SLTEffectiveToDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SLTEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SLTFillingFrequency() As Integer
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.SLTFillingFrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.SLTFillingFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTEffectiveToDate() As Date
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.GSTEffectiveToDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.GSTEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDSupplySST() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AcTaxIDSupplySSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AcTaxIDSupplySSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSVTOutputControl() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSVTOutputControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSVTOutputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSLTOutputControl() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSLTOutputControlColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSLTOutputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoServiceChargeSVT() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoServiceChargeSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoServiceChargeSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSVTPayable() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSVTPayableColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSVTPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSVTReceivable() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSVTReceivableColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSVTReceivableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSLTPayable() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSLTPayableColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSLTPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSLTReceivable() As String
            Get
                Return CType(Me(Me.tableAcCompanySystemSetting.AccountNoSLTReceivableColumn),String)
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountNoSLTReceivableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSVTOutputControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSVTOutputControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSVTOutputControl' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSVTOutputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSLTOutputControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSLTOutputControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSLTOutputControl' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSLTOutputControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSVTReceivable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSVTReceivableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSVTReceivable' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSVTReceivableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSVTPayable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSVTPayableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSVTPayable' in table 'AcCompanySystemSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSVTPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSLTReceivable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSLTReceivableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSLTReceivable' in table 'AcCompanySystemSetting' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSLTReceivableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSLTPayable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescSLTPayableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescSLTPayable' in table 'AcCompanySystemSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescSLTPayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescServiceChargeSVT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.AccountDescServiceChargeSVTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescServiceChargeSVT' in table 'AcCompanySystemSetting' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.AccountDescServiceChargeSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPriceSSTExclusive() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCompanySystemSetting.IsPriceSSTExclusiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPriceSSTExclusive' in table 'AcCompanySystemSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCompanySystemSetting.IsPriceSSTExclusiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

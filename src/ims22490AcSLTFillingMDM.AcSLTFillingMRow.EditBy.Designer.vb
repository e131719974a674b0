Option Strict Off
Option Explicit On

Partial Public Class ims22490AcSLTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSLTFillingMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSLTFillingM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcJournalEntryMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.AcJournalEntryMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcJournalEntryMID' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.AcJournalEntryMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSLTFillingProfileDesc() As String
            Get
                Return CType(Me(Me.tableAcSLTFillingM.AcSLTFillingProfileDescColumn),String)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.AcSLTFillingProfileDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingDateFrom() As Date
            Get
                Return CType(Me(Me.tableAcSLTFillingM.FillingDateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.FillingDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingDateTo() As Date
            Get
                Return CType(Me(Me.tableAcSLTFillingM.FillingDateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.FillingDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingStatus() As String
            Get
                Return CType(Me(Me.tableAcSLTFillingM.FillingStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.FillingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18c3' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18c3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_13_b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_13_bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_13_b' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_13_bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_13_c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_13_cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_13_c' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_13_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_13A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_13AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_13A' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_13AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11d_SV8_TaxableAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_11d_SV8_TaxableAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_11d_SV8_TaxableAmount' in table 'AcSLTFillingM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_11d_SV8_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_11d_SV8_TaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_11d_SV8_TaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_11d_SV8_TaxAmount' in table 'AcSLTFillingM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_11d_SV8_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_13_d() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_13_dColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_13_d' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_13_dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18c1' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18c1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18c2' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18c2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18d() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18dColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18d' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18e() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18eColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18e' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11a_SL5_TaxableAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11a_SL5_TaxableAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11a_SL5_TaxableAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_11a_SL5_TaxableAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11a_SL5_TaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11a_SL5_TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11a_SL5_TaxAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_11a_SL5_TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11b_SL10_TaxableAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11b_SL10_TaxableAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11b_SL10_TaxableAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_11b_SL10_TaxableAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11b_SL10_TaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11b_SL10_TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11b_SL10_TaxAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_11b_SL10_TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11c_SV6_TaxableAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11c_SV6_TaxableAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11c_SV6_TaxableAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_11c_SV6_TaxableAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11c_SV6_TaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11c_SV6_TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11c_SV6_TaxAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_11c_SV6_TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11e_SVT_UnitNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11e_SVT_UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11e_SVT_UnitNull()
            Me(Me.tableAcSLTFillingM.SST02_11e_SVT_UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_11e_SVT_TaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_11e_SVT_TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_11e_SVT_TaxAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_11e_SVT_TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_12Null() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_12Null()
            Me(Me.tableAcSLTFillingM.SST02_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_13Null() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_13Null()
            Me(Me.tableAcSLTFillingM.SST02_13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_14Null() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_14Null()
            Me(Me.tableAcSLTFillingM.SST02_14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_15_PenaltyRateNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_15_PenaltyRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_15_PenaltyRateNull()
            Me(Me.tableAcSLTFillingM.SST02_15_PenaltyRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_15Null() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_15Null()
            Me(Me.tableAcSLTFillingM.SST02_15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_16Null() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_16Null()
            Me(Me.tableAcSLTFillingM.SST02_16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_PerLitre_AmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_PerLitre_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_17_PerLitre_AmountNull()
            Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_PerLitre_TaxableAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxableAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_17_PerLitre_TaxableAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxableAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_PerLitre_TaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_17_PerLitre_TaxAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_PerKG_AmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_PerKG_AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_17_PerKG_AmountNull()
            Me(Me.tableAcSLTFillingM.SST02_17_PerKG_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_PerKG_TaxableAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxableAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_17_PerKG_TaxableAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxableAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_PerKG_TaxAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_17_PerKG_TaxAmountNull()
            Me(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_AdVolerum_RateNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_AdVolerum_RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSST02_17_AdVolerum_RateNull()
            Me(Me.tableAcSLTFillingM.SST02_17_AdVolerum_RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSST02_17_AdVolerum_TaxableAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcSLTFillingM.SST02_17_AdVolerum_TaxableAmountColumn)
        End Function
        
    End Class
    
End Class

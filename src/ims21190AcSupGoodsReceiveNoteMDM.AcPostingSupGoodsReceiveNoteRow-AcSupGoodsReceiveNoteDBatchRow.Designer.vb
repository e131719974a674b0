Option Strict Off
Option Explicit On

Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPostingSupGoodsReceiveNoteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPostMatching() As String
            Get
                Return CType(Me(Me.tableAcPostingSupGoodsReceiveNote.IsPostMatchingColumn),String)
            End Get
            Set
                Me(Me.tableAcPostingSupGoodsReceiveNote.IsPostMatchingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPostStock() As String
            Get
                Return CType(Me(Me.tableAcPostingSupGoodsReceiveNote.IsPostStockColumn),String)
            End Get
            Set
                Me(Me.tableAcPostingSupGoodsReceiveNote.IsPostStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tableAcPostingSupGoodsReceiveNote.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcPostingSupGoodsReceiveNote.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDateTime() As Date
            Get
                Return CType(Me(Me.tableAcPostingSupGoodsReceiveNote.ProcessDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableAcPostingSupGoodsReceiveNote.ProcessDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsError() As String
            Get
                Return CType(Me(Me.tableAcPostingSupGoodsReceiveNote.IsErrorColumn),String)
            End Get
            Set
                Me(Me.tableAcPostingSupGoodsReceiveNote.IsErrorColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcSupGoodsReceiveNoteAdvanceCostMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupGoodsReceiveNoteAdvanceCostM As AcSupGoodsReceiveNoteAdvanceCostMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupGoodsReceiveNoteAdvanceCostM = CType(Me.Table,AcSupGoodsReceiveNoteAdvanceCostMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteAdvanceCostMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcSupGoodsReceiveNoteAdvanceCostMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcSupGoodsReceiveNoteAdvanceCostMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcSupGoodsReceiveNoteMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcSupGoodsReceiveNoteMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCostTypeAdvanceID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcCostTypeAdvanceIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcCostTypeAdvanceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.ItemAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.ItemAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.ItemCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.ItemCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.ItemLocalAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.ItemLocalAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupGoodsReceiveNoteAdvanceCostM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupGoodsReceiveNoteAdvanceCostM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupGoodsReceiveNoteAdvanceCostM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupGoodsReceiveNoteAdvanceCostM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCostTypeAdvanceDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcCostTypeAdvanceDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCostTypeAdvanceDesc' in table 'AcSupGoodsReceiveNoteAdvanc"& _ 
                            "eCostM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcCostTypeAdvanceDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostAdvanceCalculationMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CostAdvanceCalculationMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostAdvanceCalculationMethod' in table 'AcSupGoodsReceiveNote"& _ 
                            "AdvanceCostM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CostAdvanceCalculationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsApplyToAllStock() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.IsApplyToAllStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsApplyToAllStock' in table 'AcSupGoodsReceiveNoteAdvanceCost"& _ 
                            "M' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.IsApplyToAllStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCostTypeAdvanceDescNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcCostTypeAdvanceDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCostTypeAdvanceDescNull()
            Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.AcCostTypeAdvanceDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostAdvanceCalculationMethodNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CostAdvanceCalculationMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostAdvanceCalculationMethodNull()
            Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.CostAdvanceCalculationMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsApplyToAllStockNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.IsApplyToAllStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsApplyToAllStockNull()
            Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostM.IsApplyToAllStockColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcSupGoodsReceiveNoteAdvanceCostDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupGoodsReceiveNoteAdvanceCostD As AcSupGoodsReceiveNoteAdvanceCostDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupGoodsReceiveNoteAdvanceCostD = CType(Me.Table,AcSupGoodsReceiveNoteAdvanceCostDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteAdvanceCostDID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcSupGoodsReceiveNoteAdvanceCostDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcSupGoodsReceiveNoteAdvanceCostDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCostTypeAdvanceID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcCostTypeAdvanceIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcCostTypeAdvanceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcSupGoodsReceiveNoteMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcSupGoodsReceiveNoteMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.ItemAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.ItemAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalAdvanceCostAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.ItemLocalAdvanceCostAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.ItemLocalAdvanceCostAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteAdvanceCostD.AcStockUOMIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcSupGoodsReceiveNoteDBatchRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupGoodsReceiveNoteDBatch As AcSupGoodsReceiveNoteDBatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupGoodsReceiveNoteDBatch = CType(Me.Table,AcSupGoodsReceiveNoteDBatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteDBatchID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcSupGoodsReceiveNoteDBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcSupGoodsReceiveNoteDBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReceiveNoteMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcSupGoodsReceiveNoteMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcSupGoodsReceiveNoteMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBatchNumber() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.StockBatchNumberColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.StockBatchNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcSupGoodsReceiveNoteDBatch.ItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDBatch.ItemQuantityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

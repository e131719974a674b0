Option Strict Off
Option Explicit On

Partial Public Class ims25960AcGrabMartSellingTimePlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabMartSellingTimePlanMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPlanEndPeriodNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.PlanEndPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.IsActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsActiveNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.IsActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGrabMartSellingTimePlanM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcGrabMartSellingTimePlanLocationRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGrabMartSellingTimePlanLocation As AcGrabMartSellingTimePlanLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGrabMartSellingTimePlanLocation = CType(Me.Table,AcGrabMartSellingTimePlanLocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanLocationID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanMID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabMartSellingTimePlanMDesc' in table 'AcGrabMartSellingTimePlanLo"& _ 
                            "cation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartStoreLocationAsID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartStoreLocationAsIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabMartStoreLocationAsID' in table 'AcGrabMartSellingTimePlanLo"& _ 
                            "cation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartStoreLocationAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.IsActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'AcGrabMartSellingTimePlanLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGrabMartSellingTimePlanLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGrabMartSellingTimePlanLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGrabMartSellingTimePlanLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGrabMartSellingTimePlanLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGrabMartSellingTimePlanLocation.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabMartSellingTimePlanLocation.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabMartSellingTimePlanMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanMDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabMartSellingTimePlanMDescNull()
            Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartSellingTimePlanMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabMartStoreLocationAsIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartStoreLocationAsIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabMartStoreLocationAsIDNull()
            Me(Me.tableAcGrabMartSellingTimePlanLocation.AcGrabMartStoreLocationAsIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanLocation.IsActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsActiveNull()
            Me(Me.tableAcGrabMartSellingTimePlanLocation.IsActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanLocation.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcGrabMartSellingTimePlanLocation.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanLocation.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcGrabMartSellingTimePlanLocation.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanLocation.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcGrabMartSellingTimePlanLocation.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabMartSellingTimePlanLocation.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGrabMartSellingTimePlanLocation.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx = CType(Me.Table,Acvw_AcGrabMartSellingTimePlanCategoryItemAsExDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabMartSellingTimePlanMDesc' in table 'Acvw_AcGrabMartSellingTime"& _ 
                            "PlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanSchMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanSchMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanSchMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanSchMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanSchMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanSchMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveFrom() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.EffectiveFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.EffectiveFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvalidFrom() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.InvalidFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.InvalidFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.IsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.IsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanCategoryAsID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanCategoryAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanCategoryAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartCategoryID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartCategoryIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartCategoryName() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartCategoryNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartCategoryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartSellingTimePlanCategoryItemAsID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanCategoryItemAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanCategoryItemAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabMartItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabMartItemID' in table 'Acvw_AcGrabMartSellingTimePlanCategory"& _ 
                            "ItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcStockUOMIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

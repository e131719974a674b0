Option Strict Off
Option Explicit On

Partial Public Class ims20630AcPromotionPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionPlanAdhStockExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanAdhPromoMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanAdhPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanAdhPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_AcPromotionPlanAdhStockEx' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_AcPromotionPlanAdhStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_AcPromotionPlanAdhStockEx' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'Acvw_AcPromotionPlanAdhStockEx' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateBy' in table 'Acvw_AcPromotionPlanAdhStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateDate' in table 'Acvw_AcPromotionPlanAdhStockEx'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditBy' in table 'Acvw_AcPromotionPlanAdhStockEx' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditDate' in table 'Acvw_AcPromotionPlanAdhStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchBatchEditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcPromotionPlanAdhPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMDescColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcPromotionPlanAdhPromoMDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoStartDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoStartDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoStartDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoEndDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoEndDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoDiscountType() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoDiscountTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoDiscountTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoDiscountValueColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoDiscountValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoDiscountRoundingMethod() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoDiscountRoundingMethodColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoDiscountRoundingMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoIsAllDayEventColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchIsConfirmedColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchIsConfirmedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchConfirmBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchConfirmByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchConfirmByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchConfirmDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchConfirmDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchConfirmDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchIsCanceledColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchIsCanceledColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchCancelBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchCancelByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchCancelByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchCancelDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchCancelDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelDate' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchCancelDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoCreateBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoCreateByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoCreateBy' in table 'Acvw_AcPromotionPlanAdhStockEx' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoCreateByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoCreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoCreateDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoCreateDate' in table 'Acvw_AcPromotionPlanAdhStockEx' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoCreateDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoEditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoEditByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoEditBy' in table 'Acvw_AcPromotionPlanAdhStockEx' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoEditByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SchPromoEditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoEditDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchPromoEditDate' in table 'Acvw_AcPromotionPlanAdhStockEx' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.SchPromoEditDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcStockID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcStockUOMID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUOMIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockUOMIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property StockDescription1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockDescription1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'Acvw_AcPromotionPlanAdhStockEx' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockDescription1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property StockDescription2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockDescription2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'Acvw_AcPromotionPlanAdhStockEx' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockDescription2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property StockUOMRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockUOMRateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockUOMRate' in table 'Acvw_AcPromotionPlanAdhStockEx' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.StockUOMRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcStockBrandID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockBrandIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandID' in table 'Acvw_AcPromotionPlanAdhStockEx' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockBrandIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcStockCategoryID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockCategoryIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryID' in table 'Acvw_AcPromotionPlanAdhStockEx' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockCategoryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AcStockGroupID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockGroupIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupID' in table 'Acvw_AcPromotionPlanAdhStockEx' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_AcPromotionPlanAdhStockEx.AcStockGroupIDColumn) = value
            End Set
        End Property


    End Class

End Class

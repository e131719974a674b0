Option Strict Off
Option Explicit On

Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionMemberGroupPlanSchStockExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.POSPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPrice' in table 'Acvw_AcPromotionMemberGroupPlanSchStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.POSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountType' in table 'Acvw_AcPromotionMemberGroupPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel1' in table 'Acvw_AcPromotionMemberGroupP"& _ 
                            "lanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel2' in table 'Acvw_AcPromotionMemberGroupP"& _ 
                            "lanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel3' in table 'Acvw_AcPromotionMemberGroupP"& _ 
                            "lanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel4' in table 'Acvw_AcPromotionMemberGroupP"& _ 
                            "lanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountValueLevel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountAmount' in table 'Acvw_AcPromotionMemberGroupPlanSchS"& _ 
                            "tockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRoundingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountRoundingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountRoundingMethod' in table 'Acvw_AcPromotionMemberGrou"& _ 
                            "pPlanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.DiscountRoundingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.POSPromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPromoPrice' in table 'Acvw_AcPromotionMemberGroupPlanSchStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.POSPromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'Acvw_AcPromotionMemberGroupPlanSchStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Acvw_AcPromotionMemberGroupPlanSchStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_AcPromotionMemberGroupPlanSchStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_AcPromotionMemberGroupPlanSchStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StampColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stamp' in table 'Acvw_AcPromotionMemberGroupPlanSchStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchPromoMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPromotionMemberGroupPlanSchPromoMID' in table 'Acvw_AcPromo"& _ 
                            "tionMemberGroupPlanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsApplyToAllMemberGroup() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.IsApplyToAllMemberGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.IsApplyToAllMemberGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsApplyToAllItem() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.IsApplyToAllItemColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.IsApplyToAllItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountType() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel1() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel2() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel3() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel4() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.MemberGroupDiscountValueLevel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_AcPromotionMemberGroupPlanSchS"& _ 
                            "tockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_AcPromotionMemberGroupPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_AcPromotionMemberGroupPlanSchSto"& _ 
                            "ckEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'Acvw_AcPromotionMemberGroupPlanSch"& _ 
                            "StockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateBy' in table 'Acvw_AcPromotionMemberGroupPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateDate' in table 'Acvw_AcPromotionMemberGroupPlanS"& _ 
                            "chStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditBy' in table 'Acvw_AcPromotionMemberGroupPlanSchS"& _ 
                            "tockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchEditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchEditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditDate' in table 'Acvw_AcPromotionMemberGroupPlanSc"& _ 
                            "hStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.SchBatchEditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanSchPromoMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPromotionMemberGroupPlanSchPromoMDesc' in table 'Acvw_AcProm"& _ 
                            "otionMemberGroupPlanSchStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanSchStockEx.AcPromotionMemberGroupPlanSchPromoMDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

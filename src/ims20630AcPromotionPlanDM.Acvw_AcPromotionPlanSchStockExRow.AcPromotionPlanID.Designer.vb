Option Strict Off
Option Explicit On

Partial Public Class ims20630AcPromotionPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcPromotionPlanSchStockExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.StockBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.POSPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.POSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountType() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRoundingMethod() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountRoundingMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountRoundingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPromoPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.POSPromoPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.POSPromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountTypeForMember() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountTypeForMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountTypeForMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueForMember() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountValueForMemberColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountValueForMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmountForMember() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountAmountForMemberColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountAmountForMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRoundingMethodForMember() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountRoundingMethodForMemberColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.DiscountRoundingMethodForMemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PosPromoMemberPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.PosPromoMemberPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.PosPromoMemberPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'Acvw_AcPromotionPlanSchStockEx' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Acvw_AcPromotionPlanSchStockEx' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_AcPromotionPlanSchStockEx' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_AcPromotionPlanSchStockEx' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_AcPromotionPlanSchStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_AcPromotionPlanSchStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_AcPromotionPlanSchStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchCancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchCancelDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelDate' in table 'Acvw_AcPromotionPlanSchStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.BatchCancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchCreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateBy' in table 'Acvw_AcPromotionPlanSchStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchCreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchCreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchCreateDate' in table 'Acvw_AcPromotionPlanSchStockE"& _ 
                            "x' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchEditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditBy' in table 'Acvw_AcPromotionPlanSchStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchEditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchBatchEditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchEditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchBatchEditDate' in table 'Acvw_AcPromotionPlanSchStockEx' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchBatchEditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionPlanSchPromoMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.AcPromotionPlanSchPromoMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoStartDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoStartDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoEndDate() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoEndDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountType() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountValue() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoDiscountValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoDiscountValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoDiscountRoundingMethod() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoDiscountRoundingMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoDiscountRoundingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchPromoIsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoIsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchPromoIsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmBy' in table 'Acvw_AcPromotionPlanSchStockEx' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchConfirmDate' in table 'Acvw_AcPromotionPlanSchStockEx' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchCancelBy' in table 'Acvw_AcPromotionPlanSchStockEx' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionPlanSchStockEx.SchCancelByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

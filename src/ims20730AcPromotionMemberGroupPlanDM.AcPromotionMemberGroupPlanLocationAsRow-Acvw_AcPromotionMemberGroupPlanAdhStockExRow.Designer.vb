Option Strict Off
Option Explicit On

Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionMemberGroupPlanLocationAsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcPromotionMemberGroupPlanLocationAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Acvw_AcPromotionMemberGroupPlanAdhStockExRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_AcPromotionMemberGroupPlanAdhStockEx As Acvw_AcPromotionMemberGroupPlanAdhStockExDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx = CType(Me.Table,Acvw_AcPromotionMemberGroupPlanAdhStockExDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanAdhStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPromotionMemberGroupPlanAdhStockID' in table 'Acvw_AcPromotionMemb"& _ 
                            "erGroupPlanAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPromotionMemberGroupPlanID' in table 'Acvw_AcPromotionMemberG"& _ 
                            "roupPlanAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanAdhPromoMBatchID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBarcode' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.POSPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPrice' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.POSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountType' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockE"& _ 
                            "x' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel1' in table 'Acvw_AcPromotionMemberGroupPlanA"& _ 
                            "dhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel2' in table 'Acvw_AcPromotionMemberGroupPlanA"& _ 
                            "dhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel3' in table 'Acvw_AcPromotionMemberGroupPlanA"& _ 
                            "dhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountValueLevel4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountValueLevel4' in table 'Acvw_AcPromotionMemberGroupPlanA"& _ 
                            "dhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountValueLevel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountAmount' in table 'Acvw_AcPromotionMemberGroupPlanAdhStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountRoundingMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountRoundingMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountRoundingMethod' in table 'Acvw_AcPromotionMemberGroupPla"& _ 
                            "nAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.DiscountRoundingMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSPromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.POSPromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPromoPrice' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.POSPromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StampColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stamp' in table 'Acvw_AcPromotionMemberGroupPlanAdhStockEx' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanAdhPromoMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcPromotionMemberGroupPlanAdhPromoMID' in table 'Acvw_AcPromoti"& _ 
                            "onMemberGroupPlanAdhStockEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanAdhPromoMBatchRefNo() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMBatchRefNoColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMBatchRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcPromotionMemberGroupPlanAdhPromoMBatchDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMBatchDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.AcPromotionMemberGroupPlanAdhPromoMBatchDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsApplyToAllMemberGroup() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.IsApplyToAllMemberGroupColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.IsApplyToAllMemberGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsApplyToAllItem() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.IsApplyToAllItemColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.IsApplyToAllItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountType() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel1() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel2() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel3() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MemberGroupDiscountValueLevel4() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.MemberGroupDiscountValueLevel4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsConfirmed() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchIsConfirmedColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchIsConfirmedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchConfirmByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmBy' in table 'Acvw_AcPromotionMemberGroupPlanAdhStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchConfirmByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchConfirmDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchConfirmDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchConfirmDate' in table 'Acvw_AcPromotionMemberGroupPlanAdhStoc"& _ 
                            "kEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchConfirmDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchIsCanceled() As String
            Get
                Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchIsCanceledColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchIsCanceledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BatchCancelBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchCancelByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCancelBy' in table 'Acvw_AcPromotionMemberGroupPlanAdhStock"& _ 
                            "Ex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcPromotionMemberGroupPlanAdhStockEx.BatchCancelByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

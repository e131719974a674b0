Option Strict Off
Option Explicit On

Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountFinal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountFinalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountFinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcDiscountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcDiscountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDiscountCode' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcDiscountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DiscountReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountReason' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DiscountReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefundReceiptNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.RefundReceiptNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefundReceiptNo' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.RefundReceiptNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcCSM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCSM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDepositTransaction() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsDepositTransactionColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsDepositTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsGSTFullTaxInv() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsGSTFullTaxInvColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsGSTFullTaxInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyName' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcCustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCustomerName' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcCustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcSalesmanNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSalesmanName' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcSalesmanNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcDiscountDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcDiscountDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDiscountDesc' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcDiscountDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryID' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableGST() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsEnableGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsEnableGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountLocalGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountLocalGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountLocalGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountGSTExclusive() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountGSTExclusiveColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountGSTExclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountLocalGSTExclusive() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountLocalGSTExclusiveColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountLocalGSTExclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDServiceCharge() As String
            Get
                Return CType(Me(Me.tableAcCSM.AcTaxIDServiceChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AcTaxIDServiceChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsServiceChargeCompoundTax() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsServiceChargeCompoundTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsServiceChargeCompoundTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountServiceChargeGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountServiceChargeGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountServiceChargeGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountServiceChargeWithGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountServiceChargeWithGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountServiceChargeWithGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountServiceChargeWithoutGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountServiceChargeWithoutGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountServiceChargeWithoutGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountItemAmountTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountItemAmountTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountItemAmountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountItemDiscountTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountItemDiscountTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountItemDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountGSTTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountGSTTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountGSTTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountOtherBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountOtherBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountOtherBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcCSM.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcCSM.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoBankCharge() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoServiceCharge() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoServiceChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoServiceChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoServiceChargeGST() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoServiceChargeGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoServiceChargeGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDiscount() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTax() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoRoundCent() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoRoundCentColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoOtherBalance() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoOtherBalanceColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoOtherBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoSalesCashCollect() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoSalesCashCollectColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoSalesCashCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryName' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescBankCharge() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescBankChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescBankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescServiceCharge() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescServiceChargeColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescServiceChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescServiceChargeGST() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescServiceChargeGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescServiceChargeGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTax() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDiscount() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescRoundCent() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescRoundCentColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescOtherBalance() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescOtherBalanceColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescOtherBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescSalesCashCollect() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescSalesCashCollectColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescSalesCashCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcCSM.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcCSM.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AcAccountJobDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

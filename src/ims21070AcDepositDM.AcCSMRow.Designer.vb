Option Strict Off
Option Explicit On

Partial Public Class ims21070AcDepositDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'AcCSMDeposit' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDiscountDesc' in table 'AcCSMDeposit' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryID' in table 'AcCSMDeposit' is DBNull.", e)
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
        Public Property AcTaxIDDeposit() As String
            Get
                Return CType(Me(Me.tableAcCSM.AcTaxIDDepositColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AcTaxIDDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDepositCompoundTax() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsDepositCompoundTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsDepositCompoundTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepositGSTPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.DepositGSTPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.DepositGSTPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDepositWithGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountDepositWithGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountDepositWithGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDepositWithoutGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountDepositWithoutGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountDepositWithoutGSTAmountColumn) = value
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
        Public Property AccountNoDepositGST() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountNoDepositGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountNoDepositGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryName' in table 'AcCSMDeposit' is DBNull.", e)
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
        Public Property AccountDescDepositGST() As String
            Get
                Return CType(Me(Me.tableAcCSM.AccountDescDepositGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.AccountDescDepositGSTColumn) = value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.RefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefNo' in table 'AcCSMDeposit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepositCollectionDate() As Date
            Get
                Return CType(Me(Me.tableAcCSM.DepositCollectionDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcCSM.DepositCollectionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDepositVoid() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsDepositVoidColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsDepositVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepositRemark() As String
            Get
                Return CType(Me(Me.tableAcCSM.DepositRemarkColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.DepositRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDepositRefund() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsDepositRefundColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsDepositRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDepositTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountDepositTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountDepositTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDepositGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountDepositGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountDepositGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepositNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DepositNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositNo' in table 'AcCSMDeposit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DepositNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcCSM.AmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSM.AmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordStatus() As String
            Get
                Return CType(Me(Me.tableAcCSM.RecordStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.RecordStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRoundCent() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsRoundCentColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcCSM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcCSM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcCSMDeposit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ims21250AcCusDeliveryOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusDeliveryOrderMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsOutstanding() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.IsOutstandingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsOutstanding' in table 'AcCusDeliveryOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsOutstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableGST() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.IsEnableGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsEnableGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemDiscountAmountWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemDiscountAmountWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemDiscountAmountWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemDiscountAmountWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemDiscountAmountWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemDiscountAmountWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemTotalPriceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemTotalPriceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemTotalPriceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemTotalPriceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemTotalPriceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentItemLocalGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentItemLocalGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentItemLocalGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemGrossTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemGrossTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemGrossTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemGrossTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemGrossTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemGrossTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemDiscountTotalWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemDiscountTotalWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemDiscountTotalWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentLocalItemDiscountTotalWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemDiscountTotalWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.DocumentLocalItemDiscountTotalWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTrade() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AccountNoTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AccountNoTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoDiscount() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AccountNoDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AccountNoDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoTax() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AccountNoTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AccountNoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTrade() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AccountDescTradeColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AccountDescTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescTax() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AccountDescTaxColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AccountDescTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescDiscount() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AccountDescDiscountColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AccountDescDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.AcCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryID' in table 'AcCusDeliveryOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AcCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.AcCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryName' in table 'AcCusDeliveryOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AcCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsRoundCent() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.IsRoundCentColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsRoundCentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExportDeclarationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.ExportDeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExportDeclarationNumber' in table 'AcCusDeliveryOrderM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.ExportDeclarationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubCompanyIsImport() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.SubCompanyIsImportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCompanyIsImport' in table 'AcCusDeliveryOrderM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.SubCompanyIsImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubCompanyActionBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.SubCompanyActionByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCompanyActionBy' in table 'AcCusDeliveryOrderM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.SubCompanyActionByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubCompanyActionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.SubCompanyActionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCompanyActionDate' in table 'AcCusDeliveryOrderM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.SubCompanyActionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.IsAllowExceedCreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowExceedCreditLimit' in table 'AcCusDeliveryOrderM' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsAllowExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllowExceedCreditTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.IsAllowExceedCreditTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowExceedCreditTerm' in table 'AcCusDeliveryOrderM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsAllowExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalCreditLimit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.LocalCreditLimitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalCreditLimit' in table 'AcCusDeliveryOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.LocalCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalBalanceAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.LocalBalanceAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalBalanceAmount' in table 'AcCusDeliveryOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.LocalBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOutstandingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.LongestOutstandingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongestOutstandingDate' in table 'AcCusDeliveryOrderM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.LongestOutstandingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LongestOustandingDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.LongestOustandingDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LongestOustandingDays' in table 'AcCusDeliveryOrderM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.LongestOustandingDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.IsExceedCreditTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExceedCreditTerm' in table 'AcCusDeliveryOrderM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsExceedCreditTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsExceedCreditLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.IsExceedCreditLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExceedCreditLimit' in table 'AcCusDeliveryOrderM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsExceedCreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TermDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.TermDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermDays' in table 'AcCusDeliveryOrderM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.TermDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.IsEnableSLTColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Return CType(Me(Me.tableAcCusDeliveryOrderM.IsEnableSVTColumn),String)
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SSTExemptionCertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderM.SSTExemptionCertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTExemptionCertNumber' in table 'AcCusDeliveryOrderM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderM.SSTExemptionCertNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

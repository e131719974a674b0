Partial Public Class ims21900AcJournalEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcJournalEntryDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcJournalEntryD As AcJournalEntryDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcJournalEntryD = CType(Me.Table,AcJournalEntryDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcJournalEntryDID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcJournalEntryDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcJournalEntryDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcJournalEntryMID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcJournalEntryMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcJournalEntryMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcJournalEntryD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcAccountDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcAccountDepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobID() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcAccountJobIDColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcAccountJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNo() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AccountNoColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebit() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountDebitColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCredit() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountCreditColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalance() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountBalanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.ItemRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark3' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.AcCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryID' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportDeclarationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.ImportDeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportDeclarationNumber' in table 'AcJournalEntryD' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ImportDeclarationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemIsCapitalGoods() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.ItemIsCapitalGoodsColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemIsCapitalGoodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.AcTaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxID' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcTaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemIsGSTInclusive() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.ItemIsGSTInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemIsGSTInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGSTPercent() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.ItemGSTPercentColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.ItemGSTPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebitInput() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountDebitInputColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountDebitInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCreditInput() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountCreditInputColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountCreditInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalanceInput() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountBalanceInputColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountBalanceInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebitWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountDebitWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountDebitWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCreditWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountCreditWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountCreditWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalanceWithGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountBalanceWithGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountBalanceWithGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebitWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountDebitWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountDebitWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCreditWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountCreditWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountCreditWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalanceWithoutGST() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountBalanceWithoutGSTColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountBalanceWithoutGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebitGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountDebitGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountDebitGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCreditGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountCreditGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountCreditGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountBalanceGSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountBalanceGSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountBalanceGSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountNoGST() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AccountNoGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AccountNoGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentIDGST() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcAccountDepartmentIDGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcAccountDepartmentIDGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobIDGST() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcAccountJobIDGSTColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcAccountJobIDGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcJournalEntryD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDesc() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AccountDescColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AccountDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountDepartmentDesc() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcAccountDepartmentDescColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcAccountDepartmentDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcAccountJobDesc() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcAccountJobDescColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcAccountJobDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCountryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.AcCountryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCountryName' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AcCountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountDescGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcJournalEntryD.AccountDescGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountDescGST' in table 'AcJournalEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AccountDescGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebitGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountDebitGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountDebitGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountDebitGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountDebitGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountDebitGSTSystemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCreditGSTAdjustmentAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountCreditGSTAdjustmentAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountCreditGSTAdjustmentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountCreditGSTSystemAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcJournalEntryD.AmountCreditGSTSystemAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcJournalEntryD.AmountCreditGSTSystemAmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

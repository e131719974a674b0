Partial Public Class ims21180AcSupPurchaseOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcShippingMethodIDNull()
            Me(Me.tableAcSupPurchaseOrderM.AcShippingMethodIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcShippingMethodDescNull() As Boolean
            Return Me.IsNull(Me.tableAcSupPurchaseOrderM.AcShippingMethodDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcShippingMethodDescNull()
            Me(Me.tableAcSupPurchaseOrderM.AcShippingMethodDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentImportFileNameNull() As Boolean
            Return Me.IsNull(Me.tableAcSupPurchaseOrderM.DocumentImportFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentImportFileNameNull()
            Me(Me.tableAcSupPurchaseOrderM.DocumentImportFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseOrderExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupPurchaseOrderM.PurchaseOrderExpiryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseOrderExpiryDateNull()
            Me(Me.tableAcSupPurchaseOrderM.PurchaseOrderExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentApprovalRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcSupPurchaseOrderM.DocumentApprovalRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentApprovalRemarkNull()
            Me(Me.tableAcSupPurchaseOrderM.DocumentApprovalRemarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcSupPurchaseOrderDOpticalLensRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupPurchaseOrderDOpticalLens As AcSupPurchaseOrderDOpticalLensDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupPurchaseOrderDOpticalLens = CType(Me.Table,AcSupPurchaseOrderDOpticalLensDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPurchaseOrderDOpticalLensID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcSupPurchaseOrderDOpticalLensIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcSupPurchaseOrderDOpticalLensIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupPurchaseOrderMID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcSupPurchaseOrderMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcSupPurchaseOrderMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightSPHSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHSpec' in table 'AcSupPurchaseOrderDOpticalLens' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightSPHSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightCYLSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLSpec' in table 'AcSupPurchaseOrderDOpticalLens' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightCYLSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISSpec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightAXISSpecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISSpec' in table 'AcSupPurchaseOrderDOpticalLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightAXISSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightPRISMSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightPRISMSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightPRISMSpec' in table 'AcSupPurchaseOrderDOpticalLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightPRISMSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightVASpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightVASpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightVASpec' in table 'AcSupPurchaseOrderDOpticalLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightVASpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightNearAddSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightNearAddSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightNearAddSpec' in table 'AcSupPurchaseOrderDOpticalLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightNearAddSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftSPHSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHSpec' in table 'AcSupPurchaseOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftSPHSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftCYLSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLSpec' in table 'AcSupPurchaseOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftCYLSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISSpec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftAXISSpecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISSpec' in table 'AcSupPurchaseOrderDOpticalLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftAXISSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftPRISMSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftPRISMSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftPRISMSpec' in table 'AcSupPurchaseOrderDOpticalLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftPRISMSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftVASpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftVASpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftVASpec' in table 'AcSupPurchaseOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftVASpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftNearAddSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftNearAddSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftNearAddSpec' in table 'AcSupPurchaseOrderDOpticalLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftNearAddSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightSPHReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHRead' in table 'AcSupPurchaseOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightSPHReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightCYLReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLRead' in table 'AcSupPurchaseOrderDOpticalLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightCYLReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISRead() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightAXISReadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISRead' in table 'AcSupPurchaseOrderDOpticalLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightAXISReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightPRISMRead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightPRISMReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightPRISMRead' in table 'AcSupPurchaseOrderDOpticalLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightPRISMReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightVARead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightVAReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightVARead' in table 'AcSupPurchaseOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.RightVAReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftSPHReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHRead' in table 'AcSupPurchaseOrderDOpticalLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftSPHReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftCYLReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLRead' in table 'AcSupPurchaseOrderDOpticalLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftCYLReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISRead() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftAXISReadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISRead' in table 'AcSupPurchaseOrderDOpticalLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftAXISReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftPRISMRead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftPRISMReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftPRISMRead' in table 'AcSupPurchaseOrderDOpticalLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftPRISMReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftVARead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftVAReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftVARead' in table 'AcSupPurchaseOrderDOpticalLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.LeftVAReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDDistanceRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.PDDistanceRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDDistanceRight' in table 'AcSupPurchaseOrderDOpticalLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.PDDistanceRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDDistanceLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupPurchaseOrderDOpticalLens.PDDistanceLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDDistanceLeft' in table 'AcSupPurchaseOrderDOpticalLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupPurchaseOrderDOpticalLens.PDDistanceLeftColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims21200AcSupGoodsReturnNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReturnNoteDOpticalLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalLens.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalLens.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalLens.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalLens.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalLens.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalLens.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalLens.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStampNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalLens.StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStampNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalLens.StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcSupGoodsReturnNoteDOpticalContactLensRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcSupGoodsReturnNoteDOpticalContactLens As AcSupGoodsReturnNoteDOpticalContactLensDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcSupGoodsReturnNoteDOpticalContactLens = CType(Me.Table,AcSupGoodsReturnNoteDOpticalContactLensDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReturnNoteDOpticalContactLensID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcSupGoodsReturnNoteDOpticalContactLensIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcSupGoodsReturnNoteDOpticalContactLensIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupGoodsReturnNoteMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcSupGoodsReturnNoteMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcSupGoodsReturnNoteMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.ItemDisplaySeqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDisplaySeq' in table 'AcSupGoodsReturnNoteDOpticalContac"& _ 
                            "tLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCCL' in table 'AcSupGoodsReturnNoteDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIACL' in table 'AcSupGoodsReturnNoteDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightNearAddCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHCL' in table 'AcSupGoodsReturnNoteDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLCL' in table 'AcSupGoodsReturnNoteDOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISCL' in table 'AcSupGoodsReturnNoteDOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLCL' in table 'AcSupGoodsReturnNoteDOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCCL' in table 'AcSupGoodsReturnNoteDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIACL' in table 'AcSupGoodsReturnNoteDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftNearAddCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHReadCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLReadCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISReadCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLReadCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCReadCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIAReadCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHReadCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftSPHReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLReadCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCYLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISReadCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftAXISReadCLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

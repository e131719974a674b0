Option Strict Off
Option Explicit On

Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDOpticalLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStampNull()
            Me(Me.tableAcCSDOpticalLens.StampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcCSDOpticalContactLensRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCSDOpticalContactLens As AcCSDOpticalContactLensDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcCSDOpticalContactLens = CType(Me.Table,AcCSDOpticalContactLensDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCSDOpticalContactLensID() As String
            Get
                Return CType(Me(Me.tableAcCSDOpticalContactLens.AcCSDOpticalContactLensIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.AcCSDOpticalContactLensIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNo() As String
            Get
                Return CType(Me(Me.tableAcCSDOpticalContactLens.DocumentNoColumn),String)
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.DocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcCSDOpticalContactLens.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.ItemDisplaySeqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDisplaySeq' in table 'AcCSDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcCSDOpticalContactLens.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcCSDOpticalContactLens.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcCSDOpticalContactLens.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLCL' in table 'AcCSDOpticalContactLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLCL' in table 'AcCSDOpticalContactLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCCL' in table 'AcCSDOpticalContactLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIACL' in table 'AcCSDOpticalContactLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightNearAddCL' in table 'AcCSDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHCL' in table 'AcCSDOpticalContactLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLCL' in table 'AcCSDOpticalContactLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISCL' in table 'AcCSDOpticalContactLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLCL' in table 'AcCSDOpticalContactLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCCL' in table 'AcCSDOpticalContactLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIACL' in table 'AcCSDOpticalContactLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftNearAddCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHReadCL' in table 'AcCSDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightSPHReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLReadCL' in table 'AcCSDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightCYLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISReadCL' in table 'AcCSDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightAXISReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLReadCL' in table 'AcCSDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCReadCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.RightDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIAReadCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.RightDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHReadCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftSPHReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLReadCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftCYLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISReadCL' in table 'AcCSDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftAXISReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLReadCL' in table 'AcCSDOpticalContactLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCReadCL' in table 'AcCSDOpticalContactLens' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.LeftDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIAReadCL' in table 'AcCSDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.LeftDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.FinalRightSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightSPHCL' in table 'AcCSDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.FinalRightSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.FinalRightCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCYLCL' in table 'AcCSDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.FinalRightCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalContactLens.FinalRightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightAXISCL' in table 'AcCSDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalContactLens.FinalRightAXISCLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

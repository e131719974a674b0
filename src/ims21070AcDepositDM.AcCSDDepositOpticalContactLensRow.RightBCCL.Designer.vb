Option Strict Off
Option Explicit On

Partial Public Class ims21070AcDepositDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDDepositOpticalContactLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCCL' in table 'AcCSDDepositOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIACL' in table 'AcCSDDepositOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightNearAddCL' in table 'AcCSDDepositOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHCL' in table 'AcCSDDepositOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLCL' in table 'AcCSDDepositOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISCL' in table 'AcCSDDepositOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLCL' in table 'AcCSDDepositOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCCL' in table 'AcCSDDepositOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIACL' in table 'AcCSDDepositOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftNearAddCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHReadCL' in table 'AcCSDDepositOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightSPHReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLReadCL' in table 'AcCSDDepositOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightCYLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISReadCL' in table 'AcCSDDepositOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightAXISReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLReadCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCReadCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.RightDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIAReadCL' in table 'AcCSDDepositOpticalContactLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.RightDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHReadCL' in table 'AcCSDDepositOpticalContactLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftSPHReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLReadCL' in table 'AcCSDDepositOpticalContactLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftCYLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISReadCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftAXISReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLReadCL' in table 'AcCSDDepositOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCReadCL' in table 'AcCSDDepositOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.LeftDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIAReadCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.LeftDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightSPHCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCYLCL' in table 'AcCSDDepositOpticalContactLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightAXISCL' in table 'AcCSDDepositOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCOLCL' in table 'AcCSDDepositOpticalContactLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightBCCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightDIACL' in table 'AcCSDDepositOpticalContactLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightNearAddCL' in table 'AcCSDDepositOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalRightNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftSPHCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftCYLCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftAXISCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftCOLCL' in table 'AcCSDDepositOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDDepositOpticalContactLens.FinalLeftCOLCLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

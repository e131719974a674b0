Option Strict Off
Option Explicit On

Partial Public Class ims21190AcSupGoodsReceiveNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReceiveNoteDOpticalContactLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightAXISReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIAReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RightDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftSPHReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftCYLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISReadCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLe"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftAXISReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLe"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIAReadCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.LeftDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightSPHCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCYLCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightAXISCL' in table 'AcSupGoodsReceiveNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCOLCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightBCCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightDIACL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightNearAddCL' in table 'AcSupGoodsReceiveNoteDOpticalCont"& _ 
                            "actLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalRightNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftSPHCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftCYLCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftAXISCL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftCOLCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLe"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftBCCL' in table 'AcSupGoodsReceiveNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftDIACL' in table 'AcSupGoodsReceiveNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftNearAddCL' in table 'AcSupGoodsReceiveNoteDOpticalContac"& _ 
                            "tLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.FinalLeftNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CL_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CL_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CL_Type' in table 'AcSupGoodsReceiveNoteDOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CL_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KReadingRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.KReadingRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KReadingRight' in table 'AcSupGoodsReceiveNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.KReadingRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KReadingLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.KReadingLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KReadingLeft' in table 'AcSupGoodsReceiveNoteDOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.KReadingLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorneaDIA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CorneaDIAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CorneaDIA' in table 'AcSupGoodsReceiveNoteDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CorneaDIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AcSupGoodsReceiveNoteDOpticalContactLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupGoodsReceiveNoteDOpticalContactLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupGoodsReceiveNoteDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupGoodsReceiveNoteDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReceiveNoteDOpticalContactLens.EditByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Partial Public Class ims21200AcSupGoodsReturnNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupGoodsReturnNoteDOpticalContactLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLReadCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftCOLReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCReadCL' in table 'AcSupGoodsReturnNoteDOpticalContactLens"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftBCReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIAReadCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LeftDIAReadCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightSPHCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCYLCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightAXISCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCOLCL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightBCCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightDIACL' in table 'AcSupGoodsReturnNoteDOpticalContact"& _ 
                            "Lens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightNearAddCL' in table 'AcSupGoodsReturnNoteDOpticalCont"& _ 
                            "actLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalRightNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftSPHCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftSPHCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftSPHCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftCYLCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCYLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftAXISCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftAXISCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftAXISCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftCOLCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftCOLCL' in table 'AcSupGoodsReturnNoteDOpticalContactL"& _ 
                            "ens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftCOLCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftBCCL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftBCCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftDIACL' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftDIACLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftNearAddCL' in table 'AcSupGoodsReturnNoteDOpticalContac"& _ 
                            "tLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.FinalLeftNearAddCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CL_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CL_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CL_Type' in table 'AcSupGoodsReturnNoteDOpticalContactLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CL_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KReadingRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KReadingRight' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KReadingLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KReadingLeft' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.KReadingLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorneaDIA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CorneaDIAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CorneaDIA' in table 'AcSupGoodsReturnNoteDOpticalContactLen"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CorneaDIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AcSupGoodsReturnNoteDOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSupGoodsReturnNoteDOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSupGoodsReturnNoteDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcSupGoodsReturnNoteDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcSupGoodsReturnNoteDOpticalContactLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.StampColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stamp' in table 'AcSupGoodsReturnNoteDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensSide() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LensSideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensSide' in table 'AcSupGoodsReturnNoteDOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.LensSideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemDisplaySeqNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.ItemDisplaySeqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemDisplaySeqNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.ItemDisplaySeqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightSPHCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightSPHCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightSPHCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightCYLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightCYLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCYLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightAXISCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightAXISCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightAXISCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightCOLCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRightCOLCLNull()
            Me(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightCOLCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRightBCCLNull() As Boolean
            Return Me.IsNull(Me.tableAcSupGoodsReturnNoteDOpticalContactLens.RightBCCLColumn)
        End Function
        
    End Class
    
End Class

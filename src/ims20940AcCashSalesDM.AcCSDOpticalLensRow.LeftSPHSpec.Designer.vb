Option Strict Off
Option Explicit On

Partial Public Class ims20940AcCashSalesDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDOpticalLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftSPHSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHSpec' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftSPHSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftCYLSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLSpec' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftCYLSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISSpec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftAXISSpecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISSpec' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftAXISSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftPRISMSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftPRISMSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftPRISMSpec' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftPRISMSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftVASpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftVASpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftVASpec' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftVASpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftNearAddSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftNearAddSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftNearAddSpec' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftNearAddSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.RightSPHReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.RightSPHReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.RightCYLReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.RightCYLReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISRead() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.RightAXISReadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.RightAXISReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightPRISMRead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.RightPRISMReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightPRISMRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.RightPRISMReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightVARead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.RightVAReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightVARead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.RightVAReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftSPHReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftSPHReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftCYLReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftCYLReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISRead() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftAXISReadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftAXISReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftPRISMRead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftPRISMReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftPRISMRead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftPRISMReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftVARead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LeftVAReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftVARead' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LeftVAReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDDistanceRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.PDDistanceRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDDistanceRight' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.PDDistanceRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDDistanceLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.PDDistanceLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDDistanceLeft' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.PDDistanceLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDNearRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.PDNearRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDNearRight' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.PDNearRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDNearLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.PDNearLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDNearLeft' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.PDNearLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SegmentRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.SegmentRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegmentRight' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.SegmentRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SegmentLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.SegmentLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegmentLeft' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.SegmentLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PupilRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.PupilRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PupilRight' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.PupilRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PupilLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.PupilLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PupilLeft' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.PupilLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensIndex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LensIndexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensIndex' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LensIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensCoating() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LensCoatingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensCoating' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LensCoatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensTint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LensTintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensTint' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LensTintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensDesignType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LensDesignTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensDesignType' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LensDesignTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensMaterialType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LensMaterialTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensMaterialType' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LensMaterialTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensEdgingType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.LensEdgingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensEdgingType' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LensEdgingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecType() As String
            Get
                Return CType(Me(Me.tableAcCSDOpticalLens.SpecTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.SpecTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensSide() As String
            Get
                Return CType(Me(Me.tableAcCSDOpticalLens.LensSideColumn),String)
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.LensSideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDOpticalLens.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcCSDOpticalLens' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDOpticalLens.EditDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

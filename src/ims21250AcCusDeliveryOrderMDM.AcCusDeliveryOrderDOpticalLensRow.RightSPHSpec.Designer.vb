Partial Public Class ims21250AcCusDeliveryOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusDeliveryOrderDOpticalLensRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightSPHSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHSpec' in table 'AcCusDeliveryOrderDOpticalLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightSPHSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightCYLSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLSpec' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightCYLSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISSpec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightAXISSpecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISSpec' in table 'AcCusDeliveryOrderDOpticalLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightAXISSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightPRISMSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightPRISMSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightPRISMSpec' in table 'AcCusDeliveryOrderDOpticalLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightPRISMSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightVASpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightVASpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightVASpec' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightVASpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightNearAddSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightNearAddSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightNearAddSpec' in table 'AcCusDeliveryOrderDOpticalLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightNearAddSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftSPHSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHSpec' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftSPHSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftCYLSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLSpec' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftCYLSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISSpec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftAXISSpecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISSpec' in table 'AcCusDeliveryOrderDOpticalLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftAXISSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftPRISMSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftPRISMSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftPRISMSpec' in table 'AcCusDeliveryOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftPRISMSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftVASpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftVASpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftVASpec' in table 'AcCusDeliveryOrderDOpticalLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftVASpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftNearAddSpec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftNearAddSpecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftNearAddSpec' in table 'AcCusDeliveryOrderDOpticalLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftNearAddSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightSPHReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHRead' in table 'AcCusDeliveryOrderDOpticalLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightSPHReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightCYLReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLRead' in table 'AcCusDeliveryOrderDOpticalLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightCYLReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISRead() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightAXISReadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISRead' in table 'AcCusDeliveryOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightAXISReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightPRISMRead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightPRISMReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightPRISMRead' in table 'AcCusDeliveryOrderDOpticalLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightPRISMReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightVARead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightVAReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightVARead' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.RightVAReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftSPHReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHRead' in table 'AcCusDeliveryOrderDOpticalLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftSPHReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLRead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftCYLReadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLRead' in table 'AcCusDeliveryOrderDOpticalLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftCYLReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISRead() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftAXISReadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISRead' in table 'AcCusDeliveryOrderDOpticalLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftAXISReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftPRISMRead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftPRISMReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftPRISMRead' in table 'AcCusDeliveryOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftPRISMReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftVARead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftVAReadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftVARead' in table 'AcCusDeliveryOrderDOpticalLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LeftVAReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDDistanceRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDDistanceRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDDistanceRight' in table 'AcCusDeliveryOrderDOpticalLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDDistanceRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDDistanceLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDDistanceLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDDistanceLeft' in table 'AcCusDeliveryOrderDOpticalLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDDistanceLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDNearRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDNearRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDNearRight' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDNearRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PDNearLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDNearLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDNearLeft' in table 'AcCusDeliveryOrderDOpticalLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.PDNearLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SegmentRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.SegmentRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegmentRight' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.SegmentRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SegmentLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.SegmentLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SegmentLeft' in table 'AcCusDeliveryOrderDOpticalLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.SegmentLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PupilRight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.PupilRightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PupilRight' in table 'AcCusDeliveryOrderDOpticalLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.PupilRightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PupilLeft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.PupilLeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PupilLeft' in table 'AcCusDeliveryOrderDOpticalLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.PupilLeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensIndex() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LensIndexColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensIndex' in table 'AcCusDeliveryOrderDOpticalLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LensIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensCoating() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LensCoatingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensCoating' in table 'AcCusDeliveryOrderDOpticalLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LensCoatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LensTint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusDeliveryOrderDOpticalLens.LensTintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LensTint' in table 'AcCusDeliveryOrderDOpticalLens' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusDeliveryOrderDOpticalLens.LensTintColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

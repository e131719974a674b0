Option Strict Off
Option Explicit On

Partial Public Class ims20210AcLocationDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcLocationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationRegistrationNo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationTaxGstRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationTaxGstRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationTaxGstRegistrationNo' in table 'AcLocation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationTaxGstRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationTaxSVTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationTaxSVTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationTaxSVTRegistrationNo' in table 'AcLocation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationTaxSVTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationTaxSLTRegistrationNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationTaxSLTRegistrationNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationTaxSLTRegistrationNo' in table 'AcLocation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationTaxSLTRegistrationNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSReceiptText01() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.POSReceiptText01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSReceiptText01' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.POSReceiptText01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSReceiptText02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.POSReceiptText02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSReceiptText02' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.POSReceiptText02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property POSReceiptText03() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.POSReceiptText03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSReceiptText03' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.POSReceiptText03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark1' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark2' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark3' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark4' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark5' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark6' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark7' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark8' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark9' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationExtraRemark10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.LocationExtraRemark10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationExtraRemark10' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.LocationExtraRemark10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OpeningDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.OpeningDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningDate' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.OpeningDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClosingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.ClosingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingDate' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.ClosingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourMonFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourMonFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourMonFrom' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourMonFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourMonTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourMonToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourMonTo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourMonToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourTueFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourTueFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourTueFrom' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourTueFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourTueTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourTueToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourTueTo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourTueToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourWedFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourWedFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourWedFrom' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourWedFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourWedTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourWedToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourWedTo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourWedToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourThuFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourThuFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourThuFrom' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourThuFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourThuTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourThuToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourThuTo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourThuToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourFriFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourFriFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourFriFrom' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourFriFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourFriTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourFriToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourFriTo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourFriToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourSatFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourSatFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourSatFrom' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourSatFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourSatTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourSatToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourSatTo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourSatToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourSunFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourSunFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourSunFrom' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourSunFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BusinessHourSunTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcLocation.BusinessHourSunToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessHourSunTo' in table 'AcLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcLocation.BusinessHourSunToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationZoneDesc() As String
            Get
                Return CType(Me(Me.tableAcLocation.AcLocationZoneDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.AcLocationZoneDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationRegionDesc() As String
            Get
                Return CType(Me(Me.tableAcLocation.AcLocationRegionDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.AcLocationRegionDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationAreaDesc() As String
            Get
                Return CType(Me(Me.tableAcLocation.AcLocationAreaDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.AcLocationAreaDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationSizeDesc() As String
            Get
                Return CType(Me(Me.tableAcLocation.AcLocationSizeDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.AcLocationSizeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationLevelDesc() As String
            Get
                Return CType(Me(Me.tableAcLocation.AcLocationLevelDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.AcLocationLevelDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationStateDesc() As String
            Get
                Return CType(Me(Me.tableAcLocation.AcLocationStateDescColumn),String)
            End Get
            Set
                Me(Me.tableAcLocation.AcLocationStateDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

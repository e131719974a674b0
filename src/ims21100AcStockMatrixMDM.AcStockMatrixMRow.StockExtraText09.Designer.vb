Option Strict Off
Option Explicit On

Partial Public Class ims21100AcStockMatrixMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockMatrixMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText09() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText09' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraText10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraText10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraText10' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraText10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo01() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo01' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo02() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo02' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo03() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo03' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo04() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo04' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo05() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo05' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo06() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo06' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo07() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo07' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo08() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo08' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo09() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo09' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraMemo10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraMemo10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraMemo10' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraMemo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber01' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber02' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber03' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber04' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber05' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber06' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber07' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber08' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber09' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraNumber10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber10' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraNumber10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate01Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate01' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate02() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate02' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate03' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate04() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate04Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate04' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate05() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate05Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate05' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate06() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate06Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate06' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate07() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate07Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate07' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate08() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate08Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate08' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate09() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate09Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate09' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.StockExtraDate10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate10' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.StockExtraDate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup01ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AcStockExtraGroup01IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup01ID' in table 'AcStockMatrixM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcStockExtraGroup01IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup02ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AcStockExtraGroup02IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup02ID' in table 'AcStockMatrixM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcStockExtraGroup02IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup03ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AcStockExtraGroup03IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup03ID' in table 'AcStockMatrixM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcStockExtraGroup03IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup04ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockMatrixM.AcStockExtraGroup04IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup04ID' in table 'AcStockMatrixM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockMatrixM.AcStockExtraGroup04IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims20540AcStockCompanyDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcStockCompanyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber03' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber04' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber05' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber06' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber07' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber08' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber09' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraNumber10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraNumber10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraNumber10' in table 'Acvw_AcStockCompany' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraNumber10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate01Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate01' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate02() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate02' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate03' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate04() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate04Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate04' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate05() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate05Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate05' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate06() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate06Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate06' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate07() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate07Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate07' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate08() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate08Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate08' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate09() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate09Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate09' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockExtraDate10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.StockExtraDate10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockExtraDate10' in table 'Acvw_AcStockCompany' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.StockExtraDate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup01ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup01IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup01ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup01IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup02ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup02IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup02ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup02IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup03ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup03IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup03ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup03IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup04ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup04IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup04ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup04IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup05ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup05IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup05ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup05IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup06ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup06IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup06ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup06IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup07ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup07IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup07ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup07IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup08ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup08IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup08ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup08IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup09ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup09IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup09ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup09IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup10ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup10IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup10ID' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup10IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup01Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup01DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup01Desc' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup01DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup02Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup02DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup02Desc' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup02DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup03Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup03DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup03Desc' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup03DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup04Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup04DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup04Desc' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup04DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup05Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup05DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup05Desc' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup05DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockExtraGroup06Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup06DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockExtraGroup06Desc' in table 'Acvw_AcStockCompany' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcStockCompany.AcStockExtraGroup06DescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

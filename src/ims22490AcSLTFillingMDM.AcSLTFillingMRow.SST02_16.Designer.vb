Option Strict Off
Option Explicit On

Partial Public Class ims22490AcSLTFillingMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSLTFillingMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_16' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerLitre_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_PerLitre_Amount' in table 'AcSLTFillingM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerLitre_TaxableAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxableAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_PerLitre_TaxableAmount' in table 'AcSLTFillingM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerLitre_TaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_PerLitre_TaxAmount' in table 'AcSLTFillingM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_PerLitre_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerKG_Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_PerKG_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_PerKG_Amount' in table 'AcSLTFillingM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_PerKG_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerKG_TaxableAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxableAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_PerKG_TaxableAmount' in table 'AcSLTFillingM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_PerKG_TaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_PerKG_TaxAmount' in table 'AcSLTFillingM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_PerKG_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_AdVolerum_Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_AdVolerum_RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_AdVolerum_Rate' in table 'AcSLTFillingM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_AdVolerum_RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_AdVolerum_TaxableAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_AdVolerum_TaxableAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_AdVolerum_TaxableAmount' in table 'AcSLTFillingM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_AdVolerum_TaxableAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_17_AdVolerum_TaxAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_17_AdVolerum_TaxAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_17_AdVolerum_TaxAmount' in table 'AcSLTFillingM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_17_AdVolerum_TaxAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18a' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18b_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18b_1' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18b_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18b_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18b_2' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18b_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_3_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18b_3_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18b_3_1' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18b_3_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_3_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18b_3_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18b_3_2' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18b_3_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_18b_3_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_18b_3_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_18b_3_3' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_18b_3_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_19' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_20' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.SST02_21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SST02_21' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.DeclarationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationDate' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.DeclarationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.DeclarantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarantName' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.DeclarantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantIdentityNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.DeclarantIdentityNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarantIdentityNumber' in table 'AcSLTFillingM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.DeclarantIdentityNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantDesignation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.DeclarantDesignationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarantDesignation' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.DeclarantDesignationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarantPhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.DeclarantPhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarantPhoneNo' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.DeclarantPhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_B1_08_TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSLTFillingM.SST02_B1_08_TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_B1_08_TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_B1_09_TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSLTFillingM.SST02_B1_09_TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_B1_09_TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_B1_10_TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSLTFillingM.SST02_B1_10_TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_B1_10_TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SST02_B1_TotalAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcSLTFillingM.SST02_B1_TotalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcSLTFillingM.SST02_B1_TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.DocumentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcSLTFillingM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcSLTFillingM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcSLTFillingM.CreateDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

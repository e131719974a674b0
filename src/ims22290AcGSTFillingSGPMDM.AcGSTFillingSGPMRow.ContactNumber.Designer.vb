Option Strict Off
Option Explicit On

Partial Public Class ims22290AcGSTFillingSGPMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGSTFillingSGPMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.ContactNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNumber' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.ContactNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.DocumentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGSTFillingSGPM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGSTFillingProfileDesc() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingSGPM.AcGSTFillingProfileDescColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.AcGSTFillingProfileDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingDateFrom() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingSGPM.FillingDateFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.FillingDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingDateTo() As Date
            Get
                Return CType(Me(Me.tableAcGSTFillingSGPM.FillingDateToColumn),Date)
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.FillingDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FillingStatus() As String
            Get
                Return CType(Me(Me.tableAcGSTFillingSGPM.FillingStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.FillingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcJournalEntryMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.AcJournalEntryMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcJournalEntryMID' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.AcJournalEntryMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_is15True() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_is15TrueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_is15True' in table 'AcGSTFillingSGPM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_is15TrueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_is16True() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_is16TrueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_is16True' in table 'AcGSTFillingSGPM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_is16TrueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_is17True() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_is17TrueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_is17True' in table 'AcGSTFillingSGPM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_is17TrueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_is14True() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_is14TrueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_is14True' in table 'AcGSTFillingSGPM' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_is14TrueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_14' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_15' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_16' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_17' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_18' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_19' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_20' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_21' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_declare1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_declare1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_declare1' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_declare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTF5_declare2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.GSTF5_declare2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTF5_declare2' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.GSTF5_declare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grp1BadDebtRecoveryChk() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.grp1BadDebtRecoveryChkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grp1BadDebtRecoveryChk' in table 'AcGSTFillingSGPM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.grp1BadDebtRecoveryChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grp1PriorToRegChk() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.grp1PriorToRegChkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grp1PriorToRegChk' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.grp1PriorToRegChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grp1OtherReasonChk() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.grp1OtherReasonChkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grp1OtherReasonChk' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.grp1OtherReasonChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property grp1OtherReasons() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGSTFillingSGPM.grp1OtherReasonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grp1OtherReasons' in table 'AcGSTFillingSGPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGSTFillingSGPM.grp1OtherReasonsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

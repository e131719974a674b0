Option Strict Off
Option Explicit On

Partial Public Class ims24550AcWhatsAppScheduleMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcWhatsAppScheduleDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Report_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.Report_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report_DateTo' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.Report_DateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileAttachment() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.FileAttachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileAttachment' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.FileAttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileNameAttachment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.FileNameAttachmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileNameAttachment' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.FileNameAttachmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileIsPasswordProtected() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppScheduleD.FileIsPasswordProtectedColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.FileIsPasswordProtectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilePassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.FilePasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilePassword' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.FilePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppMessageBodyPlainText() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppMessageBodyPlainTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppMessageBodyPlainText' in table 'AcWhatsAppScheduleD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppMessageBodyPlainTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessStatus() As String
            Get
                Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessStatusColumn),String)
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessBy' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessMethod' in table 'AcWhatsAppScheduleD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessDate' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessDateTime' in table 'AcWhatsAppScheduleD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppSendStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppSendStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppSendStartDate' in table 'AcWhatsAppScheduleD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppSendStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppSendEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppSendEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppSendEndDate' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppSendEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppProcessLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppProcessLog' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppMessageFile() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppMessageFileColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhatsAppMessageFile' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppMessageFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WhatsAppRetrySendCount() As Integer
            Get
                Return CType(Me(Me.tableAcWhatsAppScheduleD.WhatsAppRetrySendCountColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.WhatsAppRetrySendCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcWhatsAppBatchID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.AcWhatsAppBatchIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcWhatsAppBatchID' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.AcWhatsAppBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcWhatsAppScheduleD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcWhatsAppScheduleD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcWhatsAppScheduleD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcWhatsAppScheduleD.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReport_AsAtDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.Report_AsAtDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReport_AsAtDateNull()
            Me(Me.tableAcWhatsAppScheduleD.Report_AsAtDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReport_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.Report_DateFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReport_DateFromNull()
            Me(Me.tableAcWhatsAppScheduleD.Report_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReport_DateToNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.Report_DateToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReport_DateToNull()
            Me(Me.tableAcWhatsAppScheduleD.Report_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.FileAttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileAttachmentNull()
            Me(Me.tableAcWhatsAppScheduleD.FileAttachmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileNameAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.FileNameAttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileNameAttachmentNull()
            Me(Me.tableAcWhatsAppScheduleD.FileNameAttachmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilePasswordNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.FilePasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilePasswordNull()
            Me(Me.tableAcWhatsAppScheduleD.FilePasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppMessageBodyPlainTextNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppMessageBodyPlainTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppMessageBodyPlainTextNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppMessageBodyPlainTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessByNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppProcessByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessByNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessMethodNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppProcessMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessMethodNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessDateNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessDateTimeNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppSendStartDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppSendStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppSendStartDateNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppSendStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppSendEndDateNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppSendEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppSendEndDateNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppSendEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppProcessLogNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppProcessLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppProcessLogNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppProcessLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWhatsAppMessageFileNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.WhatsAppMessageFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWhatsAppMessageFileNull()
            Me(Me.tableAcWhatsAppScheduleD.WhatsAppMessageFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWhatsAppBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.AcWhatsAppBatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWhatsAppBatchIDNull()
            Me(Me.tableAcWhatsAppScheduleD.AcWhatsAppBatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcWhatsAppScheduleD.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcWhatsAppScheduleD.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

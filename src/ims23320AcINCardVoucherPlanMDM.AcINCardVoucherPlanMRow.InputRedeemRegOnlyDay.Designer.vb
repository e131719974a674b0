Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputRedeemRegOnlyDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputRedeemRegOnlyDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputRedeemRegOnlyDay' in table 'AcINCardVoucherPlanM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputRedeemRegOnlyDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputLockedTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputLockedTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputLockedTerminal' in table 'AcINCardVoucherPlanM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputLockedTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputLockToRobotOnly() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputLockToRobotOnlyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputLockToRobotOnly' in table 'AcINCardVoucherPlanM' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputLockToRobotOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputLockDOBMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputLockDOBMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputLockDOBMonth' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputLockDOBMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputShowInApp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputShowInAppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputShowInApp' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputShowInAppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputAutoAddNextBatch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputAutoAddNextBatchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputAutoAddNextBatch' in table 'AcINCardVoucherPlanM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputAutoAddNextBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMAppCampaign() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMAppCampaignColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMAppCampaign' in table 'AcINCardVoucherPlanM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMAppCampaignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMAppCampaignValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMAppCampaignValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMAppCampaignValue' in table 'AcINCardVoucherPlanM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMAppCampaignValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMAppCampaignKeyword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMAppCampaignKeywordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMAppCampaignKeyword' in table 'AcINCardVoucherPlanM' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMAppCampaignKeywordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputMAppSelfRedeem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputMAppSelfRedeemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputMAppSelfRedeem' in table 'AcINCardVoucherPlanM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputMAppSelfRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputAllowTransfer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputAllowTransferColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputAllowTransfer' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputAllowTransferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputInternalRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputInternalRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputInternalRemarks' in table 'AcINCardVoucherPlanM' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputInternalRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputVoucherImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputVoucherImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputVoucherImage' in table 'AcINCardVoucherPlanM' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputVoucherImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.DocumentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentStatus' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.DocumentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.ExtraRemark4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.DocumentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.StockDescription1Column),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputDayRLimit() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.InputDayRLimitColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputDayRLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputSkipCardPin() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.InputSkipCardPinColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputSkipCardPinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InputVoucherImageThumbnail() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.InputVoucherImageThumbnailColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InputVoucherImageThumbnail' in table 'AcINCardVoucherPlanM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.InputVoucherImageThumbnailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAutoApply() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanM.IsAutoApplyColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.IsAutoApplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardUpdateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardUpdateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardUpdateBy' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardUpdateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardUpdateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardUpdateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardUpdateDate' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardUpdateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardUpdateRequestMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardUpdateRequestMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardUpdateRequestMessage' in table 'AcINCardVoucherPlanM' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardUpdateRequestMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardUpdateResponseMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardUpdateResponseMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardUpdateResponseMessage' in table 'AcINCardVoucherPlanM' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardUpdateResponseMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardAddBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardAddByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardAddBy' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardAddByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardAddDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardAddDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardAddDate' in table 'AcINCardVoucherPlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardAddDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardAddRequestMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardAddRequestMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardAddRequestMessage' in table 'AcINCardVoucherPlanM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardAddRequestMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardAddResponseMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardAddResponseMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardAddResponseMessage' in table 'AcINCardVoucherPlanM' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardAddResponseMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INCardUploadImageBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanM.INCardUploadImageByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCardUploadImageBy' in table 'AcINCardVoucherPlanM' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanM.INCardUploadImageByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAppCampaign() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MAppCampaignColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAppCampaign' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MAppCampaignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAppCampaignValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MAppCampaignValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAppCampaignValue' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MAppCampaignValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAppCampaignKeyword() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MAppCampaignKeywordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAppCampaignKeyword' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MAppCampaignKeywordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAppSelfRedeem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.MAppSelfRedeemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAppSelfRedeem' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.MAppSelfRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AllowTransfer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AllowTransferColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowTransfer' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AllowTransferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InternalRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.InternalRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InternalRemarks' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.InternalRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherImage' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherMasterType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherMasterTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherMasterType' in table 'AcINCardVoucherPlanD' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherMasterTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherStartNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherStartNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherStartNo' in table 'AcINCardVoucherPlanD' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherStartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherEndNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherEndNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherEndNo' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherEndNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherSequence() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherSequenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherSequence' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherSequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherYear' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherMonth' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherCreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherCreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherCreateDate' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherLastUpdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherLastUpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherLastUpdated' in table 'AcINCardVoucherPlanD' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherLastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherFrequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherFrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherFrequency' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherBatchRFreq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherBatchRFreqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherBatchRFreq' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherBatchRFreqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherTemplateImage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherTemplateImageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherTemplateImage' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherTemplateImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherImgVer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherImgVerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherImgVer' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherImgVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BonusBuyNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.BonusBuyNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BonusBuyNumber' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.BonusBuyNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AcStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.AcStockUOMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SkipCardPin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.SkipCardPinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SkipCardPin' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.SkipCardPinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherImageThumbnail() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherImageThumbnail' in table 'AcINCardVoucherPlanD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherImageThumbnailUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherImageThumbnailUrl' in table 'AcINCardVoucherPlanD' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherImageThumbnailVer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailVerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherImageThumbnailVer' in table 'AcINCardVoucherPlanD' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailVerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RedeemLimitPerTrx() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanD.RedeemLimitPerTrxColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanD.RedeemLimitPerTrxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherTypeNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVTypeNull()
            Me(Me.tableAcINCardVoucherPlanD.VTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherCodeNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrefixNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.PrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrefixNull()
            Me(Me.tableAcINCardVoucherPlanD.PrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableAcINCardVoucherPlanD.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCountsNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.CountsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCountsNull()
            Me(Me.tableAcINCardVoucherPlanD.CountsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValidDateNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.ValidDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValidDateNull()
            Me(Me.tableAcINCardVoucherPlanD.ValidDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpiryDateNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.ExpiryDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpiryDateNull()
            Me(Me.tableAcINCardVoucherPlanD.ExpiryDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBatchRLimitNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.BatchRLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBatchRLimitNull()
            Me(Me.tableAcINCardVoucherPlanD.BatchRLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMonthRLimitNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.MonthRLimitColumn)
        End Function
        
    End Class
    
End Class

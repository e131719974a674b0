Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcINCardVoucherPlanDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherFrequencyNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherFrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherFrequencyNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherFrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherBatchRFreqNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherBatchRFreqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherBatchRFreqNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherBatchRFreqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherTemplateImageNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherTemplateImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherTemplateImageNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherTemplateImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherImgVerNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherImgVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherImgVerNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherImgVerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBonusBuyNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.BonusBuyNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBonusBuyNumberNull()
            Me(Me.tableAcINCardVoucherPlanD.BonusBuyNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.AcStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDNull()
            Me(Me.tableAcINCardVoucherPlanD.AcStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.AcStockUOMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDNull()
            Me(Me.tableAcINCardVoucherPlanD.AcStockUOMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDescription1Null() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.StockDescription1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDescription1Null()
            Me(Me.tableAcINCardVoucherPlanD.StockDescription1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSkipCardPinNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.SkipCardPinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSkipCardPinNull()
            Me(Me.tableAcINCardVoucherPlanD.SkipCardPinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherImageThumbnailNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherImageThumbnailNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherImageThumbnailUrlNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailUrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherImageThumbnailUrlNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailUrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVoucherImageThumbnailVerNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVoucherImageThumbnailVerNull()
            Me(Me.tableAcINCardVoucherPlanD.VoucherImageThumbnailVerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcINCardVoucherPlanLocationAwardAsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcINCardVoucherPlanLocationAwardAs As AcINCardVoucherPlanLocationAwardAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcINCardVoucherPlanLocationAwardAs = CType(Me.Table,AcINCardVoucherPlanLocationAwardAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardVoucherPlanLocationAwardAsID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardVoucherPlanLocationAwardAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardVoucherPlanLocationAwardAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardVoucherPlanMID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardVoucherPlanMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardVoucherPlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardMerchantID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardMerchantIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardMerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMapped() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.IsMappedColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.IsMappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcINCardVoucherPlanLocationAwardAs'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcLocationDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardMerchantDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardMerchantDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcINCardMerchantDesc' in table 'AcINCardVoucherPlanLocationAw"& _ 
                            "ardAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardMerchantDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSubsidiaryCompanyMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcSubsidiaryCompanyMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSubsidiaryCompanyMID' in table 'AcINCardVoucherPlanLocationAw"& _ 
                            "ardAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcSubsidiaryCompanyMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationDBCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanLocationAwardAs.LocationDBCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationDBCompanyName' in table 'AcINCardVoucherPlanLocationA"& _ 
                            "wardAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationAwardAs.LocationDBCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationDescNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanLocationAwardAs.AcLocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationDescNull()
            Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcLocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcINCardMerchantDescNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardMerchantDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcINCardMerchantDescNull()
            Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcINCardMerchantDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSubsidiaryCompanyMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanLocationAwardAs.AcSubsidiaryCompanyMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSubsidiaryCompanyMIDNull()
            Me(Me.tableAcINCardVoucherPlanLocationAwardAs.AcSubsidiaryCompanyMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocationDBCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcINCardVoucherPlanLocationAwardAs.LocationDBCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocationDBCompanyNameNull()
            Me(Me.tableAcINCardVoucherPlanLocationAwardAs.LocationDBCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcINCardVoucherPlanLocationRedeemAsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcINCardVoucherPlanLocationRedeemAs As AcINCardVoucherPlanLocationRedeemAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcINCardVoucherPlanLocationRedeemAs = CType(Me.Table,AcINCardVoucherPlanLocationRedeemAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardVoucherPlanLocationRedeemAsID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcINCardVoucherPlanLocationRedeemAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcINCardVoucherPlanLocationRedeemAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardVoucherPlanMID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcINCardVoucherPlanMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcINCardVoucherPlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcINCardMerchantID() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcINCardMerchantIDColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcINCardMerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.CreateByColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.CreateDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.EditByColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.EditDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsMapped() As String
            Get
                Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.IsMappedColumn),String)
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.IsMappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcINCardVoucherPlanLocationRedeemAs' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcINCardVoucherPlanLocationRedeemAs.AcLocationDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

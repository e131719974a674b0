Option Strict Off
Option Explicit On

Partial Public Class ims23320AcINCardVoucherPlanMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ims23320AcINCardVoucherPlanMDM = New ims23320AcINCardVoucherPlanMDM()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcINCardVoucherPlanMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcINCardVoucherPlanMRow)
        
        Private columnAcINCardVoucherPlanMID As Global.System.Data.DataColumn
        
        Private columnAcINCardVoucherPlanMDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnPlanStartDate As Global.System.Data.DataColumn
        
        Private columnPlanEndDate As Global.System.Data.DataColumn
        
        Private columnIsStoreWideAward As Global.System.Data.DataColumn
        
        Private columnIsStoreWideRedeem As Global.System.Data.DataColumn
        
        Private columnIsPOSCanDownload As Global.System.Data.DataColumn
        
        Private columnBonusBuyNumber As Global.System.Data.DataColumn
        
        Private columnBonusBuyDescription As Global.System.Data.DataColumn
        
        Private columnAcStockID As Global.System.Data.DataColumn
        
        Private columnAcStockUOMID As Global.System.Data.DataColumn
        
        Private columnAwardMethod As Global.System.Data.DataColumn
        
        Private columnMinAmountAward As Global.System.Data.DataColumn
        
        Private columnQuantityAward As Global.System.Data.DataColumn
        
        Private columnMaxQuantityAward As Global.System.Data.DataColumn
        
        Private columnMinAmountRedeem As Global.System.Data.DataColumn
        
        Private columnMaxQuantityRedeem As Global.System.Data.DataColumn
        
        Private columnRedeemOutletCouponBatchPool As Global.System.Data.DataColumn
        
        Private columnInputVoucherType As Global.System.Data.DataColumn
        
        Private columnInputVType As Global.System.Data.DataColumn
        
        Private columnInputVoucherCode As Global.System.Data.DataColumn
        
        Private columnInputPrefix As Global.System.Data.DataColumn
        
        Private columnInputStatus As Global.System.Data.DataColumn
        
        Private columnInputCounts As Global.System.Data.DataColumn
        
        Private columnInputValidDate As Global.System.Data.DataColumn
        
        Private columnInputExpiryDate As Global.System.Data.DataColumn
        
        Private columnInputBatchRLimit As Global.System.Data.DataColumn
        
        Private columnInputMonthRLimit As Global.System.Data.DataColumn
        
        Private columnInputYearRLimit As Global.System.Data.DataColumn
        
        Private columnInputAllTimeRLimit As Global.System.Data.DataColumn
        
        Private columnInputAwardRedeemLock As Global.System.Data.DataColumn
        
        Private columnInputAwardLocking As Global.System.Data.DataColumn
        
        Private columnInputMemberOnly As Global.System.Data.DataColumn
        
        Private columnInputOvrdAwdStartEn As Global.System.Data.DataColumn
        
        Private columnInputOvrdAwdStartDay As Global.System.Data.DataColumn
        
        Private columnInputOvrdAwdExpiryEn As Global.System.Data.DataColumn
        
        Private columnInputOvrdAwdExpiryDay As Global.System.Data.DataColumn
        
        Private columnInputAwdInExpiry As Global.System.Data.DataColumn
        
        Private columnInputVoucherValue As Global.System.Data.DataColumn
        
        Private columnInputVoucherUnit As Global.System.Data.DataColumn
        
        Private columnInputMinSpendAmount As Global.System.Data.DataColumn
        
        Private columnInputMaxDisAmount As Global.System.Data.DataColumn
        
        Private columnInputRewardTitle As Global.System.Data.DataColumn
        
        Private columnInputRewardDesc1 As Global.System.Data.DataColumn
        
        Private columnInputRewardDesc2 As Global.System.Data.DataColumn
        
        Private columnInputRewardDesc3 As Global.System.Data.DataColumn
        
        Private columnInputAwardOutletMethod As Global.System.Data.DataColumn
        
        Private columnInputRedeemOutletMethod As Global.System.Data.DataColumn
        
        Private columnInputRedeemRegOnlyDay As Global.System.Data.DataColumn
        
        Private columnInputLockedTerminal As Global.System.Data.DataColumn
        
        Private columnInputLockToRobotOnly As Global.System.Data.DataColumn
        
        Private columnInputLockDOBMonth As Global.System.Data.DataColumn
        
        Private columnInputShowInApp As Global.System.Data.DataColumn
        
        Private columnInputAutoAddNextBatch As Global.System.Data.DataColumn
        
        Private columnInputMAppCampaign As Global.System.Data.DataColumn
        
        Private columnInputMAppCampaignValue As Global.System.Data.DataColumn
        
        Private columnInputMAppCampaignKeyword As Global.System.Data.DataColumn
        
        Private columnInputMAppSelfRedeem As Global.System.Data.DataColumn
        
        Private columnInputAllowTransfer As Global.System.Data.DataColumn
        
        Private columnInputInternalRemarks As Global.System.Data.DataColumn
        
        Private columnInputVoucherImage As Global.System.Data.DataColumn
        
        Private columnDocumentStatus As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnStockDescription1 As Global.System.Data.DataColumn
        
        Private columnInputDayRLimit As Global.System.Data.DataColumn
        
        Private columnInputSkipCardPin As Global.System.Data.DataColumn
        
        Private columnInputVoucherImageThumbnail As Global.System.Data.DataColumn
        
        Private columnIsAutoApply As Global.System.Data.DataColumn
        
        Private columnINCardUpdateBy As Global.System.Data.DataColumn
        
        Private columnINCardUpdateDate As Global.System.Data.DataColumn
        
        Private columnINCardUpdateRequestMessage As Global.System.Data.DataColumn
        
        Private columnINCardUpdateResponseMessage As Global.System.Data.DataColumn
        
        Private columnINCardAddBy As Global.System.Data.DataColumn
        
        Private columnINCardAddDate As Global.System.Data.DataColumn
        
        Private columnINCardAddRequestMessage As Global.System.Data.DataColumn
        
        Private columnINCardAddResponseMessage As Global.System.Data.DataColumn
        
        Private columnINCardUploadImageBy As Global.System.Data.DataColumn
        
        Private columnINCardUploadImageDate As Global.System.Data.DataColumn
        
        Private columnINCardUploadImageRequestMessage As Global.System.Data.DataColumn
        
        Private columnINCardUploadImageResponseMessage As Global.System.Data.DataColumn
        
        Private columnAcINCardVoucherAutoApplyGroupID As Global.System.Data.DataColumn
        
        Private columnAcINCardVoucherAutoApplyGroupDesc As Global.System.Data.DataColumn
        
        Private columnParentDBName As Global.System.Data.DataColumn
        
        Private columnTotalRedeemQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcINCardVoucherPlanM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcINCardVoucherPlanMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcINCardVoucherPlanMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcINCardVoucherPlanMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcINCardVoucherPlanMDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlanStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlanEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStoreWideAwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStoreWideAward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsStoreWideRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsStoreWideRedeem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPOSCanDownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPOSCanDownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BonusBuyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusBuyNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BonusBuyDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonusBuyDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AwardMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAwardMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAmountAwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAmountAward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityAwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantityAward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxQuantityAwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxQuantityAward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinAmountRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAmountRedeem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxQuantityRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxQuantityRedeem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RedeemOutletCouponBatchPoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedeemOutletCouponBatchPool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputVTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputVType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputVoucherCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputVoucherCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputCountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputCounts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputValidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputValidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputBatchRLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputBatchRLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMonthRLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMonthRLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputYearRLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputYearRLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputAllTimeRLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputAllTimeRLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputAwardRedeemLockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputAwardRedeemLock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputAwardLockingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputAwardLocking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMemberOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMemberOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputOvrdAwdStartEnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputOvrdAwdStartEn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputOvrdAwdStartDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputOvrdAwdStartDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputOvrdAwdExpiryEnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputOvrdAwdExpiryEn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputOvrdAwdExpiryDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputOvrdAwdExpiryDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputAwdInExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputAwdInExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputVoucherValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputVoucherValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputVoucherUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputVoucherUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMinSpendAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMinSpendAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMaxDisAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMaxDisAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputRewardTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputRewardTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputRewardDesc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputRewardDesc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputRewardDesc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputRewardDesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputRewardDesc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputRewardDesc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputAwardOutletMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputAwardOutletMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputRedeemOutletMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputRedeemOutletMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputRedeemRegOnlyDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputRedeemRegOnlyDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputLockedTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputLockedTerminal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputLockToRobotOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputLockToRobotOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputLockDOBMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputLockDOBMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputShowInAppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputShowInApp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputAutoAddNextBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputAutoAddNextBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMAppCampaignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMAppCampaign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMAppCampaignValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMAppCampaignValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMAppCampaignKeywordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMAppCampaignKeyword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputMAppSelfRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMAppSelfRedeem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputAllowTransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputAllowTransfer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputInternalRemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputInternalRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InputVoucherImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputVoucherImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanMRowChanging As AcINCardVoucherPlanMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanMRowChanged As AcINCardVoucherPlanMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanMRowDeleting As AcINCardVoucherPlanMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcINCardVoucherPlanMRowDeleted As AcINCardVoucherPlanMRowChangeEventHandler
        
    End Class
    
End Class

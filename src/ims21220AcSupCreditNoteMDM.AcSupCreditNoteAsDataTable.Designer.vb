Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupCreditNoteAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteAsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupCreditNoteAsRowChanged As AcSupCreditNoteAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupCreditNoteAsRowDeleting As AcSupCreditNoteAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcSupCreditNoteAsRowDeleted As AcSupCreditNoteAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupCreditNoteAsRow(ByVal row As AcSupCreditNoteAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupCreditNoteAsRow( _
                    ByVal AcSupCreditNoteAsID As String,  _
                    ByVal AcSupCreditNoteMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchDocumentDate As Date,  _
                    ByVal AcTermID As String,  _
                    ByVal ItemAmount As Decimal,  _
                    ByVal ItemAppliedAmount As Decimal,  _
                    ByVal ItemBalanceAmount As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal TermDays As Integer,  _
                    ByVal MatchReferenceNumber As String,  _
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemCurrencyAmount As Decimal,  _
                    ByVal ItemCurrencyAppliedAmount As Decimal,  _
                    ByVal ItemCurrencyBalanceAmount As Decimal,  _
                    ByVal ItemExchangeGainAmount As Decimal,  _
                    ByVal ItemExchangeLossAmount As Decimal,  _
                    ByVal ItemExchangeGainLossAmount As Decimal,  _
                    ByVal AcTaxIDRealizedGainLoss As String,  _
                    ByVal MatchDocumentCurrencyRate As Decimal,  _
                    ByVal IsBadDebtRelief As String,  _
                    ByVal AcTaxID As String,  _
                    ByVal ItemIsGSTInclusive As String,  _
                    ByVal ItemGSTPercent As Decimal,  _
                    ByVal ItemTotalPriceWithGST As Decimal,  _
                    ByVal ItemTotalPriceWithoutGST As Decimal,  _
                    ByVal ItemGSTAmount As Decimal,  _
                    ByVal ItemLocalGSTAmount As Decimal,  _
                    ByVal ItemLocalTotalPriceWithGST As Decimal,  _
                    ByVal ItemLocalTotalPriceWithoutGST As Decimal,  _
                    ByVal AccountNoItem As String,  _
                    ByVal AccountNoGST As String,  _
                    ByVal MatchDocumentAcLocationID As String,  _
                    ByVal PDCAmount As Decimal,  _
                    ByVal PDCCurrencyAmount As Decimal,  _
                    ByVal MatchDocumentAcLocationDesc As String,  _
                    ByVal Overdue As Integer) As AcSupCreditNoteAsRow
            Dim rowAcSupCreditNoteAsRow As AcSupCreditNoteAsRow = CType(Me.NewRow,AcSupCreditNoteAsRow)
            Dim columnValuesArray() As Object = New Object() {AcSupCreditNoteAsID, AcSupCreditNoteMID, ItemNo, ItemDisplaySeq, MatchType, MatchDocumentNo, MatchDocumentDate, AcTermID, ItemAmount, ItemAppliedAmount, ItemBalanceAmount, ItemRemark1, ItemRemark2, CreateBy, CreateDate, EditBy, EditDate, Stamp, TermDays, MatchReferenceNumber, ItemCurrencyRate, ItemCurrencyAmount, ItemCurrencyAppliedAmount, ItemCurrencyBalanceAmount, ItemExchangeGainAmount, ItemExchangeLossAmount, ItemExchangeGainLossAmount, AcTaxIDRealizedGainLoss, MatchDocumentCurrencyRate, IsBadDebtRelief, AcTaxID, ItemIsGSTInclusive, ItemGSTPercent, ItemTotalPriceWithGST, ItemTotalPriceWithoutGST, ItemGSTAmount, ItemLocalGSTAmount, ItemLocalTotalPriceWithGST, ItemLocalTotalPriceWithoutGST, AccountNoItem, AccountNoGST, MatchDocumentAcLocationID, PDCAmount, PDCCurrencyAmount, MatchDocumentAcLocationDesc, Overdue}
            rowAcSupCreditNoteAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupCreditNoteAsRow)
            Return rowAcSupCreditNoteAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupCreditNoteAsID(ByVal AcSupCreditNoteAsID As String) As AcSupCreditNoteAsRow
            Return CType(Me.Rows.Find(New Object() {AcSupCreditNoteAsID}),AcSupCreditNoteAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupCreditNoteAsDataTable = CType(MyBase.Clone,AcSupCreditNoteAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupCreditNoteAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupCreditNoteAsID = MyBase.Columns("AcSupCreditNoteAsID")
            Me.columnAcSupCreditNoteMID = MyBase.Columns("AcSupCreditNoteMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchDocumentDate = MyBase.Columns("MatchDocumentDate")
            Me.columnAcTermID = MyBase.Columns("AcTermID")
            Me.columnItemAmount = MyBase.Columns("ItemAmount")
            Me.columnItemAppliedAmount = MyBase.Columns("ItemAppliedAmount")
            Me.columnItemBalanceAmount = MyBase.Columns("ItemBalanceAmount")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnTermDays = MyBase.Columns("TermDays")
            Me.columnMatchReferenceNumber = MyBase.Columns("MatchReferenceNumber")
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemCurrencyAmount = MyBase.Columns("ItemCurrencyAmount")
            Me.columnItemCurrencyAppliedAmount = MyBase.Columns("ItemCurrencyAppliedAmount")
            Me.columnItemCurrencyBalanceAmount = MyBase.Columns("ItemCurrencyBalanceAmount")
            Me.columnItemExchangeGainAmount = MyBase.Columns("ItemExchangeGainAmount")
            Me.columnItemExchangeLossAmount = MyBase.Columns("ItemExchangeLossAmount")
            Me.columnItemExchangeGainLossAmount = MyBase.Columns("ItemExchangeGainLossAmount")
            Me.columnAcTaxIDRealizedGainLoss = MyBase.Columns("AcTaxIDRealizedGainLoss")
            Me.columnMatchDocumentCurrencyRate = MyBase.Columns("MatchDocumentCurrencyRate")
            Me.columnIsBadDebtRelief = MyBase.Columns("IsBadDebtRelief")
            Me.columnAcTaxID = MyBase.Columns("AcTaxID")
            Me.columnItemIsGSTInclusive = MyBase.Columns("ItemIsGSTInclusive")
            Me.columnItemGSTPercent = MyBase.Columns("ItemGSTPercent")
            Me.columnItemTotalPriceWithGST = MyBase.Columns("ItemTotalPriceWithGST")
            Me.columnItemTotalPriceWithoutGST = MyBase.Columns("ItemTotalPriceWithoutGST")
            Me.columnItemGSTAmount = MyBase.Columns("ItemGSTAmount")
            Me.columnItemLocalGSTAmount = MyBase.Columns("ItemLocalGSTAmount")
            Me.columnItemLocalTotalPriceWithGST = MyBase.Columns("ItemLocalTotalPriceWithGST")
            Me.columnItemLocalTotalPriceWithoutGST = MyBase.Columns("ItemLocalTotalPriceWithoutGST")
            Me.columnAccountNoItem = MyBase.Columns("AccountNoItem")
            Me.columnAccountNoGST = MyBase.Columns("AccountNoGST")
            Me.columnMatchDocumentAcLocationID = MyBase.Columns("MatchDocumentAcLocationID")
            Me.columnPDCAmount = MyBase.Columns("PDCAmount")
            Me.columnPDCCurrencyAmount = MyBase.Columns("PDCCurrencyAmount")
            Me.columnMatchDocumentAcLocationDesc = MyBase.Columns("MatchDocumentAcLocationDesc")
            Me.columnOverdue = MyBase.Columns("Overdue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcSupCreditNoteAsID = New Global.System.Data.DataColumn("AcSupCreditNoteAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupCreditNoteAsID)
            Me.columnAcSupCreditNoteMID = New Global.System.Data.DataColumn("AcSupCreditNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupCreditNoteMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchDocumentDate = New Global.System.Data.DataColumn("MatchDocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentDate)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnItemAmount = New Global.System.Data.DataColumn("ItemAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAmount)
            Me.columnItemAppliedAmount = New Global.System.Data.DataColumn("ItemAppliedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemAppliedAmount)
            Me.columnItemBalanceAmount = New Global.System.Data.DataColumn("ItemBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemBalanceAmount)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnTermDays = New Global.System.Data.DataColumn("TermDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermDays)
            Me.columnMatchReferenceNumber = New Global.System.Data.DataColumn("MatchReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchReferenceNumber)
            Me.columnItemCurrencyRate = New Global.System.Data.DataColumn("ItemCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyRate)
            Me.columnItemCurrencyAmount = New Global.System.Data.DataColumn("ItemCurrencyAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyAmount)
            Me.columnItemCurrencyAppliedAmount = New Global.System.Data.DataColumn("ItemCurrencyAppliedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyAppliedAmount)
            Me.columnItemCurrencyBalanceAmount = New Global.System.Data.DataColumn("ItemCurrencyBalanceAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemCurrencyBalanceAmount)
            Me.columnItemExchangeGainAmount = New Global.System.Data.DataColumn("ItemExchangeGainAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemExchangeGainAmount)
            Me.columnItemExchangeLossAmount = New Global.System.Data.DataColumn("ItemExchangeLossAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemExchangeLossAmount)
            Me.columnItemExchangeGainLossAmount = New Global.System.Data.DataColumn("ItemExchangeGainLossAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemExchangeGainLossAmount)
            Me.columnAcTaxIDRealizedGainLoss = New Global.System.Data.DataColumn("AcTaxIDRealizedGainLoss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDRealizedGainLoss)
            Me.columnMatchDocumentCurrencyRate = New Global.System.Data.DataColumn("MatchDocumentCurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentCurrencyRate)
            Me.columnIsBadDebtRelief = New Global.System.Data.DataColumn("IsBadDebtRelief", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBadDebtRelief)
            Me.columnAcTaxID = New Global.System.Data.DataColumn("AcTaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxID)
            Me.columnItemIsGSTInclusive = New Global.System.Data.DataColumn("ItemIsGSTInclusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemIsGSTInclusive)
            Me.columnItemGSTPercent = New Global.System.Data.DataColumn("ItemGSTPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTPercent)
            Me.columnItemTotalPriceWithGST = New Global.System.Data.DataColumn("ItemTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithGST)
            Me.columnItemTotalPriceWithoutGST = New Global.System.Data.DataColumn("ItemTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTotalPriceWithoutGST)
            Me.columnItemGSTAmount = New Global.System.Data.DataColumn("ItemGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemGSTAmount)
            Me.columnItemLocalGSTAmount = New Global.System.Data.DataColumn("ItemLocalGSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalGSTAmount)
            Me.columnItemLocalTotalPriceWithGST = New Global.System.Data.DataColumn("ItemLocalTotalPriceWithGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPriceWithGST)
            Me.columnItemLocalTotalPriceWithoutGST = New Global.System.Data.DataColumn("ItemLocalTotalPriceWithoutGST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemLocalTotalPriceWithoutGST)
            Me.columnAccountNoItem = New Global.System.Data.DataColumn("AccountNoItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoItem)
            Me.columnAccountNoGST = New Global.System.Data.DataColumn("AccountNoGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGST)
            Me.columnMatchDocumentAcLocationID = New Global.System.Data.DataColumn("MatchDocumentAcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentAcLocationID)
            Me.columnPDCAmount = New Global.System.Data.DataColumn("PDCAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDCAmount)
            Me.columnPDCCurrencyAmount = New Global.System.Data.DataColumn("PDCCurrencyAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDCCurrencyAmount)
            Me.columnMatchDocumentAcLocationDesc = New Global.System.Data.DataColumn("MatchDocumentAcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentAcLocationDesc)
            Me.columnOverdue = New Global.System.Data.DataColumn("Overdue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcSupCreditNoteAsID}, true))
            Me.columnAcSupCreditNoteAsID.AllowDBNull = false
            Me.columnAcSupCreditNoteAsID.Unique = true
            Me.columnAcSupCreditNoteAsID.Caption = "Document Number"
            Me.columnAcSupCreditNoteAsID.MaxLength = 40
            Me.columnAcSupCreditNoteMID.AllowDBNull = false
            Me.columnAcSupCreditNoteMID.Caption = "Document Number"
            Me.columnAcSupCreditNoteMID.MaxLength = 20
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Seq"
            Me.columnMatchType.AllowDBNull = false
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.AllowDBNull = false
            Me.columnMatchDocumentNo.Caption = "Match Document Number"
            Me.columnMatchDocumentNo.MaxLength = 20
            Me.columnMatchDocumentDate.AllowDBNull = false
            Me.columnMatchDocumentDate.Caption = "Match Document Date"
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.Caption = "Term ID"
            Me.columnAcTermID.MaxLength = 20
            Me.columnItemAmount.AllowDBNull = false
            Me.columnItemAmount.Caption = "Original Amount (Local)"
            Me.columnItemAppliedAmount.AllowDBNull = false
            Me.columnItemAppliedAmount.Caption = "Applied Amount (Local)"
            Me.columnItemBalanceAmount.AllowDBNull = false
            Me.columnItemBalanceAmount.Caption = "Balance Amount (Local)"
            Me.columnItemRemark1.Caption = "Item Remark 1"
            Me.columnItemRemark1.MaxLength = 100
            Me.columnItemRemark2.Caption = "Item Remark 2"
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnTermDays.AllowDBNull = false
            Me.columnTermDays.Caption = "Term Days"
            Me.columnMatchReferenceNumber.AllowDBNull = false
            Me.columnMatchReferenceNumber.Caption = "Match Reference Number"
            Me.columnMatchReferenceNumber.MaxLength = 20
            Me.columnItemCurrencyRate.AllowDBNull = false
            Me.columnItemCurrencyRate.Caption = "Currency Rate"
            Me.columnItemCurrencyAmount.AllowDBNull = false
            Me.columnItemCurrencyAmount.Caption = "Original Amount"
            Me.columnItemCurrencyAppliedAmount.AllowDBNull = false
            Me.columnItemCurrencyAppliedAmount.Caption = "Applied Amount"
            Me.columnItemCurrencyBalanceAmount.AllowDBNull = false
            Me.columnItemCurrencyBalanceAmount.Caption = "Balance Amount"
            Me.columnItemExchangeGainAmount.AllowDBNull = false
            Me.columnItemExchangeGainAmount.Caption = "Realised Gain Amount"
            Me.columnItemExchangeLossAmount.AllowDBNull = false
            Me.columnItemExchangeLossAmount.Caption = "Realised Loss Amount"
            Me.columnItemExchangeGainLossAmount.AllowDBNull = false
            Me.columnItemExchangeGainLossAmount.Caption = "Realised Gain/Loss Amount"
            Me.columnAcTaxIDRealizedGainLoss.Caption = "GST Code (Realized Gain/Loss)"
            Me.columnMatchDocumentCurrencyRate.Caption = "Currency Rate (Match Document)"
            Me.columnMatchDocumentCurrencyRate.DefaultValue = CType(1,Decimal)
            Me.columnIsBadDebtRelief.AllowDBNull = false
            Me.columnIsBadDebtRelief.Caption = "Is Bad Debt Relief"
            Me.columnIsBadDebtRelief.MaxLength = 1
            Me.columnAcTaxID.Caption = "GST Code"
            Me.columnAcTaxID.MaxLength = 20
            Me.columnItemIsGSTInclusive.AllowDBNull = false
            Me.columnItemIsGSTInclusive.Caption = "Price Inclusive GST"
            Me.columnItemIsGSTInclusive.MaxLength = 1
            Me.columnItemGSTPercent.AllowDBNull = false
            Me.columnItemGSTPercent.Caption = "GST Percent"
            Me.columnItemTotalPriceWithGST.AllowDBNull = false
            Me.columnItemTotalPriceWithGST.Caption = "Total Price (With GST)"
            Me.columnItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemTotalPriceWithoutGST.Caption = "Total Price (Without GST)"
            Me.columnItemGSTAmount.AllowDBNull = false
            Me.columnItemGSTAmount.Caption = "GST Amount"
            Me.columnItemLocalGSTAmount.AllowDBNull = false
            Me.columnItemLocalGSTAmount.Caption = "Local GST Amount"
            Me.columnItemLocalTotalPriceWithGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithGST.Caption = "Local Total Price (With GST)"
            Me.columnItemLocalTotalPriceWithoutGST.AllowDBNull = false
            Me.columnItemLocalTotalPriceWithoutGST.Caption = "Local Total Price (Without GST)"
            Me.columnAccountNoItem.AllowDBNull = false
            Me.columnAccountNoItem.Caption = "Account Number (Item)"
            Me.columnAccountNoItem.MaxLength = 20
            Me.columnAccountNoGST.AllowDBNull = false
            Me.columnAccountNoGST.Caption = "Account Number (GST)"
            Me.columnAccountNoGST.MaxLength = 20
            Me.columnMatchDocumentAcLocationID.Caption = "Match Location ID"
            Me.columnMatchDocumentAcLocationID.MaxLength = 20
            Me.columnPDCAmount.Caption = "PDC Applied Amount (Local)"
            Me.columnPDCCurrencyAmount.Caption = "PDC Applied Amount"
            Me.columnMatchDocumentAcLocationDesc.Caption = "Match Location Description"
            Me.columnMatchDocumentAcLocationDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupCreditNoteAsRow() As AcSupCreditNoteAsRow
            Return CType(Me.NewRow,AcSupCreditNoteAsRow)
        End Function
        
    End Class
    
End Class

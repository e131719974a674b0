Partial Public Class ims21280AcCusCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusCreditNoteAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusCreditNoteAsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusCreditNoteAsRowDeleting As AcCusCreditNoteAsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCusCreditNoteAsRowDeleted As AcCusCreditNoteAsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusCreditNoteAsRow(ByVal row As AcCusCreditNoteAsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusCreditNoteAsRow( _
                    ByVal AcCusCreditNoteAsID As String,  _
                    ByVal AcCusCreditNoteMID As String,  _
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
                    ByVal ItemCurrencyRate As Decimal,  _
                    ByVal ItemCurrencyAmount As Decimal,  _
                    ByVal ItemCurrencyAppliedAmount As Decimal,  _
                    ByVal ItemCurrencyBalanceAmount As Decimal,  _
                    ByVal ItemExchangeGainAmount As Decimal,  _
                    ByVal ItemExchangeLossAmount As Decimal,  _
                    ByVal ItemExchangeGainLossAmount As Decimal,  _
                    ByVal AcTaxIDRealizedGainLoss As String,  _
                    ByVal MatchDocumentCurrencyRate As Decimal,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcCustomerName As String,  _
                    ByVal MatchDocumentAcLocationID As String,  _
                    ByVal TotalItemAppliedAmountOnPDC As Decimal,  _
                    ByVal TotalItemCurrencyAppliedAmountOnPDC As Decimal,  _
                    ByVal MatchDocumentAcLocationDesc As String,  _
                    ByVal Overdue As Integer) As AcCusCreditNoteAsRow
            Dim rowAcCusCreditNoteAsRow As AcCusCreditNoteAsRow = CType(Me.NewRow,AcCusCreditNoteAsRow)
            Dim columnValuesArray() As Object = New Object() {AcCusCreditNoteAsID, AcCusCreditNoteMID, ItemNo, ItemDisplaySeq, MatchType, MatchDocumentNo, MatchDocumentDate, AcTermID, ItemAmount, ItemAppliedAmount, ItemBalanceAmount, ItemRemark1, ItemRemark2, CreateBy, CreateDate, EditBy, EditDate, Stamp, TermDays, ItemCurrencyRate, ItemCurrencyAmount, ItemCurrencyAppliedAmount, ItemCurrencyBalanceAmount, ItemExchangeGainAmount, ItemExchangeLossAmount, ItemExchangeGainLossAmount, AcTaxIDRealizedGainLoss, MatchDocumentCurrencyRate, AcCustomerID, AcCustomerName, MatchDocumentAcLocationID, TotalItemAppliedAmountOnPDC, TotalItemCurrencyAppliedAmountOnPDC, MatchDocumentAcLocationDesc, Overdue}
            rowAcCusCreditNoteAsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcCusCreditNoteAsRow)
            Return rowAcCusCreditNoteAsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusCreditNoteAsID(ByVal AcCusCreditNoteAsID As String) As AcCusCreditNoteAsRow
            Return CType(Me.Rows.Find(New Object() {AcCusCreditNoteAsID}),AcCusCreditNoteAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusCreditNoteAsDataTable = CType(MyBase.Clone,AcCusCreditNoteAsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusCreditNoteAsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcCusCreditNoteAsID = MyBase.Columns("AcCusCreditNoteAsID")
            Me.columnAcCusCreditNoteMID = MyBase.Columns("AcCusCreditNoteMID")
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
            Me.columnItemCurrencyRate = MyBase.Columns("ItemCurrencyRate")
            Me.columnItemCurrencyAmount = MyBase.Columns("ItemCurrencyAmount")
            Me.columnItemCurrencyAppliedAmount = MyBase.Columns("ItemCurrencyAppliedAmount")
            Me.columnItemCurrencyBalanceAmount = MyBase.Columns("ItemCurrencyBalanceAmount")
            Me.columnItemExchangeGainAmount = MyBase.Columns("ItemExchangeGainAmount")
            Me.columnItemExchangeLossAmount = MyBase.Columns("ItemExchangeLossAmount")
            Me.columnItemExchangeGainLossAmount = MyBase.Columns("ItemExchangeGainLossAmount")
            Me.columnAcTaxIDRealizedGainLoss = MyBase.Columns("AcTaxIDRealizedGainLoss")
            Me.columnMatchDocumentCurrencyRate = MyBase.Columns("MatchDocumentCurrencyRate")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnMatchDocumentAcLocationID = MyBase.Columns("MatchDocumentAcLocationID")
            Me.columnTotalItemAppliedAmountOnPDC = MyBase.Columns("TotalItemAppliedAmountOnPDC")
            Me.columnTotalItemCurrencyAppliedAmountOnPDC = MyBase.Columns("TotalItemCurrencyAppliedAmountOnPDC")
            Me.columnMatchDocumentAcLocationDesc = MyBase.Columns("MatchDocumentAcLocationDesc")
            Me.columnOverdue = MyBase.Columns("Overdue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcCusCreditNoteAsID = New Global.System.Data.DataColumn("AcCusCreditNoteAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusCreditNoteAsID)
            Me.columnAcCusCreditNoteMID = New Global.System.Data.DataColumn("AcCusCreditNoteMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusCreditNoteMID)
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
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnMatchDocumentAcLocationID = New Global.System.Data.DataColumn("MatchDocumentAcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentAcLocationID)
            Me.columnTotalItemAppliedAmountOnPDC = New Global.System.Data.DataColumn("TotalItemAppliedAmountOnPDC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItemAppliedAmountOnPDC)
            Me.columnTotalItemCurrencyAppliedAmountOnPDC = New Global.System.Data.DataColumn("TotalItemCurrencyAppliedAmountOnPDC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItemCurrencyAppliedAmountOnPDC)
            Me.columnMatchDocumentAcLocationDesc = New Global.System.Data.DataColumn("MatchDocumentAcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentAcLocationDesc)
            Me.columnOverdue = New Global.System.Data.DataColumn("Overdue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverdue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcCusCreditNoteAsID}, true))
            Me.columnAcCusCreditNoteAsID.AllowDBNull = false
            Me.columnAcCusCreditNoteAsID.Unique = true
            Me.columnAcCusCreditNoteAsID.Caption = "Record ID"
            Me.columnAcCusCreditNoteAsID.MaxLength = 40
            Me.columnAcCusCreditNoteMID.AllowDBNull = false
            Me.columnAcCusCreditNoteMID.Caption = "Document Number"
            Me.columnAcCusCreditNoteMID.MaxLength = 20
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
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnMatchDocumentAcLocationID.Caption = "Match Location ID"
            Me.columnMatchDocumentAcLocationID.MaxLength = 20
            Me.columnTotalItemAppliedAmountOnPDC.Caption = "PDC Applied Amount (Local)"
            Me.columnTotalItemCurrencyAppliedAmountOnPDC.Caption = "PDC Applied Amount"
            Me.columnMatchDocumentAcLocationDesc.Caption = "Match Location Description"
            Me.columnMatchDocumentAcLocationDesc.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcCusCreditNoteAsRow() As AcCusCreditNoteAsRow
            Return CType(Me.NewRow,AcCusCreditNoteAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcCusCreditNoteAsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcCusCreditNoteAsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcCusCreditNoteAsRowChanged(Me, New AcCusCreditNoteAsRowChangeEvent(CType(e.Row,AcCusCreditNoteAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcCusCreditNoteAsRowChanging(Me, New AcCusCreditNoteAsRowChangeEvent(CType(e.Row,AcCusCreditNoteAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcCusCreditNoteAsRowDeleted(Me, New AcCusCreditNoteAsRowChangeEvent(CType(e.Row,AcCusCreditNoteAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcCusCreditNoteAsRowDeleting(Me, New AcCusCreditNoteAsRowChangeEvent(CType(e.Row,AcCusCreditNoteAsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcCusCreditNoteAsRow(ByVal row As AcCusCreditNoteAsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

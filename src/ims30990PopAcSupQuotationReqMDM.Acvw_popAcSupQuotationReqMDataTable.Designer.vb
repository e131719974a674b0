Option Strict Off
Option Explicit On

Partial Public Class ims30990PopAcSupQuotationReqMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_popAcSupQuotationReqMDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcSupQuotationReqMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupQuotationReqMRowChanging As Acvw_popAcSupQuotationReqMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupQuotationReqMRowChanged As Acvw_popAcSupQuotationReqMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupQuotationReqMRowDeleting As Acvw_popAcSupQuotationReqMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Acvw_popAcSupQuotationReqMRowDeleted As Acvw_popAcSupQuotationReqMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcSupQuotationReqMRow(ByVal row As Acvw_popAcSupQuotationReqMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcSupQuotationReqMRow( _
                    ByVal Selected As String,  _
                    ByVal AcSupQuotationReqMID As String,  _
                    ByVal AcSupplierID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalDiscountAmount As Decimal,  _
                    ByVal DocumentLocalNetAmount As Decimal,  _
                    ByVal DocumentLocalCentBalance As Decimal,  _
                    ByVal DocumentLocalFinalAmount As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String) As Acvw_popAcSupQuotationReqMRow
            Dim rowAcvw_popAcSupQuotationReqMRow As Acvw_popAcSupQuotationReqMRow = CType(Me.NewRow,Acvw_popAcSupQuotationReqMRow)
            Dim columnValuesArray() As Object = New Object() {Selected, AcSupQuotationReqMID, AcSupplierID, AcLocationID, DocumentDate, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, AcSupplierName, AcLocationDesc, AcCompanyID, AcCompanyName}
            rowAcvw_popAcSupQuotationReqMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcSupQuotationReqMRow)
            Return rowAcvw_popAcSupQuotationReqMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupQuotationReqMID(ByVal AcSupQuotationReqMID As String) As Acvw_popAcSupQuotationReqMRow
            Return CType(Me.Rows.Find(New Object() {AcSupQuotationReqMID}),Acvw_popAcSupQuotationReqMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcSupQuotationReqMDataTable = CType(MyBase.Clone,Acvw_popAcSupQuotationReqMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcSupQuotationReqMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnAcSupQuotationReqMID = MyBase.Columns("AcSupQuotationReqMID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentItemGrossTotal = MyBase.Columns("DocumentItemGrossTotal")
            Me.columnDocumentItemDiscountTotal = MyBase.Columns("DocumentItemDiscountTotal")
            Me.columnDocumentItemTotalPrice = MyBase.Columns("DocumentItemTotalPrice")
            Me.columnDocumentDiscountType = MyBase.Columns("DocumentDiscountType")
            Me.columnDocumentDiscountAmount = MyBase.Columns("DocumentDiscountAmount")
            Me.columnDocumentNetAmount = MyBase.Columns("DocumentNetAmount")
            Me.columnDocumentCentBalance = MyBase.Columns("DocumentCentBalance")
            Me.columnDocumentFinalAmount = MyBase.Columns("DocumentFinalAmount")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnDocumentLocalItemTotalPrice = MyBase.Columns("DocumentLocalItemTotalPrice")
            Me.columnDocumentLocalDiscountAmount = MyBase.Columns("DocumentLocalDiscountAmount")
            Me.columnDocumentLocalNetAmount = MyBase.Columns("DocumentLocalNetAmount")
            Me.columnDocumentLocalCentBalance = MyBase.Columns("DocumentLocalCentBalance")
            Me.columnDocumentLocalFinalAmount = MyBase.Columns("DocumentLocalFinalAmount")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelected)
            Me.columnAcSupQuotationReqMID = New Global.System.Data.DataColumn("AcSupQuotationReqMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupQuotationReqMID)
            Me.columnAcSupplierID = New Global.System.Data.DataColumn("AcSupplierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDocumentItemGrossTotal = New Global.System.Data.DataColumn("DocumentItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotal)
            Me.columnDocumentItemDiscountTotal = New Global.System.Data.DataColumn("DocumentItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountTotal)
            Me.columnDocumentItemTotalPrice = New Global.System.Data.DataColumn("DocumentItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPrice)
            Me.columnDocumentDiscountType = New Global.System.Data.DataColumn("DocumentDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountType)
            Me.columnDocumentDiscountAmount = New Global.System.Data.DataColumn("DocumentDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountAmount)
            Me.columnDocumentNetAmount = New Global.System.Data.DataColumn("DocumentNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNetAmount)
            Me.columnDocumentCentBalance = New Global.System.Data.DataColumn("DocumentCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCentBalance)
            Me.columnDocumentFinalAmount = New Global.System.Data.DataColumn("DocumentFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentFinalAmount)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnDocumentLocalItemTotalPrice = New Global.System.Data.DataColumn("DocumentLocalItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTotalPrice)
            Me.columnDocumentLocalDiscountAmount = New Global.System.Data.DataColumn("DocumentLocalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalDiscountAmount)
            Me.columnDocumentLocalNetAmount = New Global.System.Data.DataColumn("DocumentLocalNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalNetAmount)
            Me.columnDocumentLocalCentBalance = New Global.System.Data.DataColumn("DocumentLocalCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalCentBalance)
            Me.columnDocumentLocalFinalAmount = New Global.System.Data.DataColumn("DocumentLocalFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalFinalAmount)
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            Me.columnIsCancel = New Global.System.Data.DataColumn("IsCancel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCancel)
            Me.columnAcSupplierName = New Global.System.Data.DataColumn("AcSupplierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierName)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcSupQuotationReqM", New Global.System.Data.DataColumn() {Me.columnAcSupQuotationReqMID}, true))
            Me.columnSelected.AllowDBNull = false
            Me.columnSelected.MaxLength = 1
            Me.columnAcSupQuotationReqMID.AllowDBNull = false
            Me.columnAcSupQuotationReqMID.Unique = true
            Me.columnAcSupQuotationReqMID.MaxLength = 20
            Me.columnAcSupplierID.AllowDBNull = false
            Me.columnAcSupplierID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.MaxLength = 20
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentItemGrossTotal.AllowDBNull = false
            Me.columnDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentItemTotalPrice.AllowDBNull = false
            Me.columnDocumentDiscountType.MaxLength = 20
            Me.columnDocumentDiscountAmount.AllowDBNull = false
            Me.columnDocumentNetAmount.AllowDBNull = false
            Me.columnDocumentCentBalance.AllowDBNull = false
            Me.columnDocumentFinalAmount.AllowDBNull = false
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnDocumentLocalItemTotalPrice.AllowDBNull = false
            Me.columnDocumentLocalDiscountAmount.AllowDBNull = false
            Me.columnDocumentLocalNetAmount.AllowDBNull = false
            Me.columnDocumentLocalCentBalance.AllowDBNull = false
            Me.columnDocumentLocalFinalAmount.AllowDBNull = false
            Me.columnRefDocumentNo.MaxLength = 50
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnIsCancel.AllowDBNull = false
            Me.columnIsCancel.MaxLength = 1
            Me.columnAcSupplierName.AllowDBNull = false
            Me.columnAcSupplierName.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.MaxLength = 100
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcSupQuotationReqMRow() As Acvw_popAcSupQuotationReqMRow
            Return CType(Me.NewRow,Acvw_popAcSupQuotationReqMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcSupQuotationReqMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcSupQuotationReqMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_popAcSupQuotationReqMRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupQuotationReqMRowChanged(Me, New Acvw_popAcSupQuotationReqMRowChangeEvent(CType(e.Row,Acvw_popAcSupQuotationReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcSupQuotationReqMRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupQuotationReqMRowChanging(Me, New Acvw_popAcSupQuotationReqMRowChangeEvent(CType(e.Row,Acvw_popAcSupQuotationReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcSupQuotationReqMRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupQuotationReqMRowDeleted(Me, New Acvw_popAcSupQuotationReqMRowChangeEvent(CType(e.Row,Acvw_popAcSupQuotationReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcSupQuotationReqMRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcSupQuotationReqMRowDeleting(Me, New Acvw_popAcSupQuotationReqMRowChangeEvent(CType(e.Row,Acvw_popAcSupQuotationReqMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcSupQuotationReqMRow(ByVal row As Acvw_popAcSupQuotationReqMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

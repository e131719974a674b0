Option Strict Off
Option Explicit On

Partial Public Class ims21970AcSupQuickInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupQuickInvoiceMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupQuickInvoiceMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemDiscountAmountWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemDiscountAmountWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemDiscountAmountWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemDiscountAmountWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPriceWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPriceWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemLocalGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemLocalGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemGrossTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemGrossTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemGrossTotalWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemGrossTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemGrossTotalWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemDiscountTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemDiscountTotalWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemDiscountTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemDiscountTotalWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemTotalPriceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemTotalPriceWithGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemTotalPriceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemTotalPriceWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGSTAdjustmentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGSTAdjustmentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemLocalGSTAdjustmentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemLocalGSTAdjustmentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGSTSystemAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGSTSystemAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemLocalGSTSystemAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemLocalGSTSystemAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPurchaseGroupMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPurchaseGroupMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSVTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSVT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupQuickInvoiceMRow
            Get
                Return CType(Me.Rows(index),AcSupQuickInvoiceMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupQuickInvoiceMRow(ByVal row As AcSupQuickInvoiceMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupQuickInvoiceMRow( _
                    ByVal AcSupQuickInvoiceMID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotal As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal DocumentItemTaxTotal As Decimal,  _
                    ByVal DocumentLocalItemTaxTotal As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal IsEnableGST As String,  _
                    ByVal DocumentItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithGST As Decimal,  _
                    ByVal DocumentItemDiscountAmountWithoutGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithGST As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST As Decimal,  _
                    ByVal DocumentItemGSTAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTAmount As Decimal,  _
                    ByVal DocumentLocalItemGrossTotal As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemGrossTotalWithoutGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithGST As Decimal,  _
                    ByVal DocumentLocalItemDiscountTotalWithoutGST As Decimal,  _
                    ByVal DocumentLocalItemTotalPriceWithGST As Decimal,  _
                    ByVal DocumentLocalItemTotalPriceWithoutGST As Decimal,  _
                    ByVal DocumentItemGSTAdjustmentAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTAdjustmentAmount As Decimal,  _
                    ByVal DocumentItemGSTSystemAmount As Decimal,  _
                    ByVal DocumentItemLocalGSTSystemAmount As Decimal,  _
                    ByVal AcPurchaseGroupMID As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String) As AcSupQuickInvoiceMRow
            Dim rowAcSupQuickInvoiceMRow As AcSupQuickInvoiceMRow = CType(Me.NewRow,AcSupQuickInvoiceMRow)
            Dim columnValuesArray() As Object = New Object() {AcSupQuickInvoiceMID, DocumentDate, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTotalPrice, DocumentLocalItemTotalPrice, DocumentLocalItemDiscountTotal, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, CreateBy, CreateDate, EditBy, EditDate, Stamp, DocumentItemTaxTotal, DocumentLocalItemTaxTotal, AcCompanyID, AcCompanyName, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, DocumentLocalItemTotalPriceWithGST, DocumentLocalItemTotalPriceWithoutGST, DocumentItemGSTAdjustmentAmount, DocumentItemLocalGSTAdjustmentAmount, DocumentItemGSTSystemAmount, DocumentItemLocalGSTSystemAmount, AcPurchaseGroupMID, IsEnableSLT, IsEnableSVT}
            rowAcSupQuickInvoiceMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcSupQuickInvoiceMRow)
            Return rowAcSupQuickInvoiceMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupQuickInvoiceMID(ByVal AcSupQuickInvoiceMID As String) As AcSupQuickInvoiceMRow
            Return CType(Me.Rows.Find(New Object() {AcSupQuickInvoiceMID}),AcSupQuickInvoiceMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcSupQuickInvoiceMDataTable = CType(MyBase.Clone,AcSupQuickInvoiceMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcSupQuickInvoiceMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcSupQuickInvoiceMID = MyBase.Columns("AcSupQuickInvoiceMID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentItemGrossTotal = MyBase.Columns("DocumentItemGrossTotal")
            Me.columnDocumentItemDiscountTotal = MyBase.Columns("DocumentItemDiscountTotal")
            Me.columnDocumentItemTotalPrice = MyBase.Columns("DocumentItemTotalPrice")
            Me.columnDocumentLocalItemTotalPrice = MyBase.Columns("DocumentLocalItemTotalPrice")
            Me.columnDocumentLocalItemDiscountTotal = MyBase.Columns("DocumentLocalItemDiscountTotal")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnDocumentItemTaxTotal = MyBase.Columns("DocumentItemTaxTotal")
            Me.columnDocumentLocalItemTaxTotal = MyBase.Columns("DocumentLocalItemTaxTotal")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnIsEnableGST = MyBase.Columns("IsEnableGST")
            Me.columnDocumentItemGrossTotalWithGST = MyBase.Columns("DocumentItemGrossTotalWithGST")
            Me.columnDocumentItemGrossTotalWithoutGST = MyBase.Columns("DocumentItemGrossTotalWithoutGST")
            Me.columnDocumentItemDiscountAmountWithGST = MyBase.Columns("DocumentItemDiscountAmountWithGST")
            Me.columnDocumentItemDiscountAmountWithoutGST = MyBase.Columns("DocumentItemDiscountAmountWithoutGST")
            Me.columnDocumentItemTotalPriceWithGST = MyBase.Columns("DocumentItemTotalPriceWithGST")
            Me.columnDocumentItemTotalPriceWithoutGST = MyBase.Columns("DocumentItemTotalPriceWithoutGST")
            Me.columnDocumentItemGSTAmount = MyBase.Columns("DocumentItemGSTAmount")
            Me.columnDocumentItemLocalGSTAmount = MyBase.Columns("DocumentItemLocalGSTAmount")
            Me.columnDocumentLocalItemGrossTotal = MyBase.Columns("DocumentLocalItemGrossTotal")
            Me.columnDocumentLocalItemGrossTotalWithGST = MyBase.Columns("DocumentLocalItemGrossTotalWithGST")
            Me.columnDocumentLocalItemGrossTotalWithoutGST = MyBase.Columns("DocumentLocalItemGrossTotalWithoutGST")
            Me.columnDocumentLocalItemDiscountTotalWithGST = MyBase.Columns("DocumentLocalItemDiscountTotalWithGST")
            Me.columnDocumentLocalItemDiscountTotalWithoutGST = MyBase.Columns("DocumentLocalItemDiscountTotalWithoutGST")
            Me.columnDocumentLocalItemTotalPriceWithGST = MyBase.Columns("DocumentLocalItemTotalPriceWithGST")
            Me.columnDocumentLocalItemTotalPriceWithoutGST = MyBase.Columns("DocumentLocalItemTotalPriceWithoutGST")
            Me.columnDocumentItemGSTAdjustmentAmount = MyBase.Columns("DocumentItemGSTAdjustmentAmount")
            Me.columnDocumentItemLocalGSTAdjustmentAmount = MyBase.Columns("DocumentItemLocalGSTAdjustmentAmount")
            Me.columnDocumentItemGSTSystemAmount = MyBase.Columns("DocumentItemGSTSystemAmount")
            Me.columnDocumentItemLocalGSTSystemAmount = MyBase.Columns("DocumentItemLocalGSTSystemAmount")
            Me.columnAcPurchaseGroupMID = MyBase.Columns("AcPurchaseGroupMID")
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
        End Sub
        
    End Class
    
End Class

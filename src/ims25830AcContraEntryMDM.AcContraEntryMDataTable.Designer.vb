Partial Public Class ims25830AcContraEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcContraEntryMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcContraEntryMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeDebtorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeDebtorControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeCreditorControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTradeCreditorControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoGainOnExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoGainOnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoLossOnExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoLossOnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPostedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPosted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsCancelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCancel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcContraEntryMRow
            Get
                Return CType(Me.Rows(index),AcContraEntryMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcContraEntryMRow(ByVal row As AcContraEntryMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcContraEntryMRow( _
                    ByVal AcContraEntryMID As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal AcContraBusinessEntityMID As String,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcSupplierID As String,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal DocumentARTotalAmount As Decimal,  _
                    ByVal DocumentAPTotalAmount As Decimal,  _
                    ByVal DocumentNetDifferenceAmount As Decimal,  _
                    ByVal DocumentExchangeGainAmount As Decimal,  _
                    ByVal DocumentExchangeLossAmount As Decimal,  _
                    ByVal DocumentExchangeGainLossAmount As Decimal,  _
                    ByVal DocumentLocalARTotalAmount As Decimal,  _
                    ByVal DocumentLocalAPTotalAmount As Decimal,  _
                    ByVal DocumentLocalNetDifferenceAmount As Decimal,  _
                    ByVal DocumentLocalExchangeGainAmount As Decimal,  _
                    ByVal DocumentLocalExchangeLossAmount As Decimal,  _
                    ByVal DocumentLocalExchangeGainLossAmount As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal AccountNoTradeDebtorControl As String,  _
                    ByVal AccountNoTradeCreditorControl As String,  _
                    ByVal AccountNoGainOnExchange As String,  _
                    ByVal AccountNoLossOnExchange As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal IsPosted As String,  _
                    ByVal PostedBy As String,  _
                    ByVal PostedDate As Date,  _
                    ByVal IsCancel As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal EntityName As String,  _
                    ByVal AcCustomerName As String,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyName As String) As AcContraEntryMRow
            Dim rowAcContraEntryMRow As AcContraEntryMRow = CType(Me.NewRow,AcContraEntryMRow)
            Dim columnValuesArray() As Object = New Object() {AcContraEntryMID, AcCompanyID, AcLocationID, DocumentDate, AcContraBusinessEntityMID, AcCustomerID, AcSupplierID, AcCurrencyID, DocumentARTotalAmount, DocumentAPTotalAmount, DocumentNetDifferenceAmount, DocumentExchangeGainAmount, DocumentExchangeLossAmount, DocumentExchangeGainLossAmount, DocumentLocalARTotalAmount, DocumentLocalAPTotalAmount, DocumentLocalNetDifferenceAmount, DocumentLocalExchangeGainAmount, DocumentLocalExchangeLossAmount, DocumentLocalExchangeGainLossAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, AccountNoTradeDebtorControl, AccountNoTradeCreditorControl, AccountNoGainOnExchange, AccountNoLossOnExchange, AcAccountDepartmentID, AcAccountJobID, IsPosted, PostedBy, PostedDate, IsCancel, CreateBy, CreateDate, EditBy, EditDate, Stamp, EntityName, AcCustomerName, AcSupplierName, AcLocationDesc, AcCompanyName}
            rowAcContraEntryMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcContraEntryMRow)
            Return rowAcContraEntryMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcContraEntryMID(ByVal AcContraEntryMID As String) As AcContraEntryMRow
            Return CType(Me.Rows.Find(New Object() {AcContraEntryMID}),AcContraEntryMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcContraEntryMDataTable = CType(MyBase.Clone,AcContraEntryMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcContraEntryMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcContraEntryMID = MyBase.Columns("AcContraEntryMID")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcLocationID = MyBase.Columns("AcLocationID")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnAcContraBusinessEntityMID = MyBase.Columns("AcContraBusinessEntityMID")
            Me.columnAcCustomerID = MyBase.Columns("AcCustomerID")
            Me.columnAcSupplierID = MyBase.Columns("AcSupplierID")
            Me.columnAcCurrencyID = MyBase.Columns("AcCurrencyID")
            Me.columnDocumentARTotalAmount = MyBase.Columns("DocumentARTotalAmount")
            Me.columnDocumentAPTotalAmount = MyBase.Columns("DocumentAPTotalAmount")
            Me.columnDocumentNetDifferenceAmount = MyBase.Columns("DocumentNetDifferenceAmount")
            Me.columnDocumentExchangeGainAmount = MyBase.Columns("DocumentExchangeGainAmount")
            Me.columnDocumentExchangeLossAmount = MyBase.Columns("DocumentExchangeLossAmount")
            Me.columnDocumentExchangeGainLossAmount = MyBase.Columns("DocumentExchangeGainLossAmount")
            Me.columnDocumentLocalARTotalAmount = MyBase.Columns("DocumentLocalARTotalAmount")
            Me.columnDocumentLocalAPTotalAmount = MyBase.Columns("DocumentLocalAPTotalAmount")
            Me.columnDocumentLocalNetDifferenceAmount = MyBase.Columns("DocumentLocalNetDifferenceAmount")
            Me.columnDocumentLocalExchangeGainAmount = MyBase.Columns("DocumentLocalExchangeGainAmount")
            Me.columnDocumentLocalExchangeLossAmount = MyBase.Columns("DocumentLocalExchangeLossAmount")
            Me.columnDocumentLocalExchangeGainLossAmount = MyBase.Columns("DocumentLocalExchangeGainLossAmount")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnAccountNoTradeDebtorControl = MyBase.Columns("AccountNoTradeDebtorControl")
            Me.columnAccountNoTradeCreditorControl = MyBase.Columns("AccountNoTradeCreditorControl")
            Me.columnAccountNoGainOnExchange = MyBase.Columns("AccountNoGainOnExchange")
            Me.columnAccountNoLossOnExchange = MyBase.Columns("AccountNoLossOnExchange")
            Me.columnAcAccountDepartmentID = MyBase.Columns("AcAccountDepartmentID")
            Me.columnAcAccountJobID = MyBase.Columns("AcAccountJobID")
            Me.columnIsPosted = MyBase.Columns("IsPosted")
            Me.columnPostedBy = MyBase.Columns("PostedBy")
            Me.columnPostedDate = MyBase.Columns("PostedDate")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnEntityName = MyBase.Columns("EntityName")
            Me.columnAcCustomerName = MyBase.Columns("AcCustomerName")
            Me.columnAcSupplierName = MyBase.Columns("AcSupplierName")
            Me.columnAcLocationDesc = MyBase.Columns("AcLocationDesc")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
        End Sub
        
    End Class
    
End Class

Partial Public Class ims21150AcStockTransferMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockTransferMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockTransferMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExtraRemark4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtraRemark4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentNote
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
        Public ReadOnly Property ShipFromAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromAddress4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromContact1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromContact1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromContact2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromContact2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipFromAttentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipFromAttention
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToAddress3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToAddress4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToContact1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToContact1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToContact2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToContact2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipToAttentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAttention
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcVehicleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcVehicleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcDriverIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcDriverID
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
        Public ReadOnly Property AcLocationFromDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationFromDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationToDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationToDesc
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
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcVehicleDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcVehicleDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcDriverDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcDriverDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcShippingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShippingMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcShippingMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShippingMethodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockDepartmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcStockTransferMRow
            Get
                Return CType(Me.Rows(index),AcStockTransferMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockTransferMRowChanging As AcStockTransferMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockTransferMRowChanged As AcStockTransferMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockTransferMRowDeleting As AcStockTransferMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockTransferMRowDeleted As AcStockTransferMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockTransferMRow(ByVal row As AcStockTransferMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockTransferMRow(ByVal AcStockTransferMID As String, ByVal AcLocationIDFrom As String, ByVal AcLocationIDTo As String, ByVal DocumentDate As Date, ByVal DocumentTotalCost As Decimal, ByVal DocumentTotalPrice As Decimal, ByVal RefDocumentNo As String, ByVal DocumentRemark As String, ByVal ExtraRemark1 As String, ByVal ExtraRemark2 As String, ByVal ExtraRemark3 As String, ByVal ExtraRemark4 As String, ByVal DocumentNote As String, ByVal IsCancel As String, ByVal ShipFromAddress1 As String, ByVal ShipFromAddress2 As String, ByVal ShipFromAddress3 As String, ByVal ShipFromAddress4 As String, ByVal ShipFromPhone1 As String, ByVal ShipFromPhone2 As String, ByVal ShipFromFax As String, ByVal ShipFromContact1 As String, ByVal ShipFromContact2 As String, ByVal ShipFromAttention As String, ByVal ShipToAddress1 As String, ByVal ShipToAddress2 As String, ByVal ShipToAddress3 As String, ByVal ShipToAddress4 As String, ByVal ShipToPhone1 As String, ByVal ShipToPhone2 As String, ByVal ShipToFax As String, ByVal ShipToContact1 As String, ByVal ShipToContact2 As String, ByVal ShipToAttention As String, ByVal AcVehicleID As String, ByVal AcDriverID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal AcLocationFromDesc As String, ByVal AcLocationToDesc As String, ByVal AcCompanyID As String, ByVal AcCompanyName As String, ByVal AcVehicleDesc As String, ByVal AcDriverDesc As String, ByVal AcShippingMethodID As String, ByVal AcShippingMethodDesc As String, ByVal AcStockDepartmentID As String) As AcStockTransferMRow
            Dim rowAcStockTransferMRow As AcStockTransferMRow = CType(Me.NewRow,AcStockTransferMRow)
            Dim columnValuesArray() As Object = New Object() {AcStockTransferMID, AcLocationIDFrom, AcLocationIDTo, DocumentDate, DocumentTotalCost, DocumentTotalPrice, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ShipFromAddress1, ShipFromAddress2, ShipFromAddress3, ShipFromAddress4, ShipFromPhone1, ShipFromPhone2, ShipFromFax, ShipFromContact1, ShipFromContact2, ShipFromAttention, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, AcVehicleID, AcDriverID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcLocationFromDesc, AcLocationToDesc, AcCompanyID, AcCompanyName, AcVehicleDesc, AcDriverDesc, AcShippingMethodID, AcShippingMethodDesc, AcStockDepartmentID}
            rowAcStockTransferMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockTransferMRow)
            Return rowAcStockTransferMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockTransferMID(ByVal AcStockTransferMID As String) As AcStockTransferMRow
            Return CType(Me.Rows.Find(New Object() {AcStockTransferMID}),AcStockTransferMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcStockTransferMDataTable = CType(MyBase.Clone,AcStockTransferMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcStockTransferMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockTransferMID = MyBase.Columns("AcStockTransferMID")
            Me.columnAcLocationIDFrom = MyBase.Columns("AcLocationIDFrom")
            Me.columnAcLocationIDTo = MyBase.Columns("AcLocationIDTo")
            Me.columnDocumentDate = MyBase.Columns("DocumentDate")
            Me.columnDocumentTotalCost = MyBase.Columns("DocumentTotalCost")
            Me.columnDocumentTotalPrice = MyBase.Columns("DocumentTotalPrice")
            Me.columnRefDocumentNo = MyBase.Columns("RefDocumentNo")
            Me.columnDocumentRemark = MyBase.Columns("DocumentRemark")
            Me.columnExtraRemark1 = MyBase.Columns("ExtraRemark1")
            Me.columnExtraRemark2 = MyBase.Columns("ExtraRemark2")
            Me.columnExtraRemark3 = MyBase.Columns("ExtraRemark3")
            Me.columnExtraRemark4 = MyBase.Columns("ExtraRemark4")
            Me.columnDocumentNote = MyBase.Columns("DocumentNote")
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnShipFromAddress1 = MyBase.Columns("ShipFromAddress1")
            Me.columnShipFromAddress2 = MyBase.Columns("ShipFromAddress2")
            Me.columnShipFromAddress3 = MyBase.Columns("ShipFromAddress3")
            Me.columnShipFromAddress4 = MyBase.Columns("ShipFromAddress4")
            Me.columnShipFromPhone1 = MyBase.Columns("ShipFromPhone1")
            Me.columnShipFromPhone2 = MyBase.Columns("ShipFromPhone2")
            Me.columnShipFromFax = MyBase.Columns("ShipFromFax")
            Me.columnShipFromContact1 = MyBase.Columns("ShipFromContact1")
            Me.columnShipFromContact2 = MyBase.Columns("ShipFromContact2")
            Me.columnShipFromAttention = MyBase.Columns("ShipFromAttention")
            Me.columnShipToAddress1 = MyBase.Columns("ShipToAddress1")
            Me.columnShipToAddress2 = MyBase.Columns("ShipToAddress2")
            Me.columnShipToAddress3 = MyBase.Columns("ShipToAddress3")
            Me.columnShipToAddress4 = MyBase.Columns("ShipToAddress4")
            Me.columnShipToPhone1 = MyBase.Columns("ShipToPhone1")
            Me.columnShipToPhone2 = MyBase.Columns("ShipToPhone2")
            Me.columnShipToFax = MyBase.Columns("ShipToFax")
            Me.columnShipToContact1 = MyBase.Columns("ShipToContact1")
            Me.columnShipToContact2 = MyBase.Columns("ShipToContact2")
            Me.columnShipToAttention = MyBase.Columns("ShipToAttention")
            Me.columnAcVehicleID = MyBase.Columns("AcVehicleID")
            Me.columnAcDriverID = MyBase.Columns("AcDriverID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcLocationFromDesc = MyBase.Columns("AcLocationFromDesc")
            Me.columnAcLocationToDesc = MyBase.Columns("AcLocationToDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcVehicleDesc = MyBase.Columns("AcVehicleDesc")
            Me.columnAcDriverDesc = MyBase.Columns("AcDriverDesc")
            Me.columnAcShippingMethodID = MyBase.Columns("AcShippingMethodID")
            Me.columnAcShippingMethodDesc = MyBase.Columns("AcShippingMethodDesc")
            Me.columnAcStockDepartmentID = MyBase.Columns("AcStockDepartmentID")
        End Sub
        
    End Class
    
End Class

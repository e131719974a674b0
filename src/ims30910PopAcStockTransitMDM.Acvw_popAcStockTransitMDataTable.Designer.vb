Option Strict Off
Option Explicit On

Partial Public Class ims30910PopAcStockTransitMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_popAcStockTransitMDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcStockTransitMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcDriverIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcDriverID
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
        Public ReadOnly Property AcLocationTransitDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationTransitDesc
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Acvw_popAcStockTransitMRow
            Get
                Return CType(Me.Rows(index),Acvw_popAcStockTransitMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcvw_popAcStockTransitMRow(ByVal row As Acvw_popAcStockTransitMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_popAcStockTransitMRow( _
                    ByVal Selected As String,  _
                    ByVal AcStockTransitMID As String,  _
                    ByVal AcLocationIDFrom As String,  _
                    ByVal AcLocationIDTo As String,  _
                    ByVal AcLocationIDTransit As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DocumentTotalCost As Decimal,  _
                    ByVal DocumentTotalPrice As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal ShipFromAddress1 As String,  _
                    ByVal ShipFromAddress2 As String,  _
                    ByVal ShipFromAddress3 As String,  _
                    ByVal ShipFromAddress4 As String,  _
                    ByVal ShipFromPhone1 As String,  _
                    ByVal ShipFromPhone2 As String,  _
                    ByVal ShipFromFax As String,  _
                    ByVal ShipFromContact1 As String,  _
                    ByVal ShipFromContact2 As String,  _
                    ByVal ShipFromAttention As String,  _
                    ByVal ShipToAddress1 As String,  _
                    ByVal ShipToAddress2 As String,  _
                    ByVal ShipToAddress3 As String,  _
                    ByVal ShipToAddress4 As String,  _
                    ByVal ShipToPhone1 As String,  _
                    ByVal ShipToPhone2 As String,  _
                    ByVal ShipToFax As String,  _
                    ByVal ShipToContact1 As String,  _
                    ByVal ShipToContact2 As String,  _
                    ByVal ShipToAttention As String,  _
                    ByVal AcVehicleID As String,  _
                    ByVal AcDriverID As String,  _
                    ByVal AcLocationFromDesc As String,  _
                    ByVal AcLocationToDesc As String,  _
                    ByVal AcLocationTransitDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal AcVehicleDesc As String,  _
                    ByVal AcDriverDesc As String) As Acvw_popAcStockTransitMRow
            Dim rowAcvw_popAcStockTransitMRow As Acvw_popAcStockTransitMRow = CType(Me.NewRow,Acvw_popAcStockTransitMRow)
            Dim columnValuesArray() As Object = New Object() {Selected, AcStockTransitMID, AcLocationIDFrom, AcLocationIDTo, AcLocationIDTransit, DocumentDate, DocumentTotalCost, DocumentTotalPrice, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ShipFromAddress1, ShipFromAddress2, ShipFromAddress3, ShipFromAddress4, ShipFromPhone1, ShipFromPhone2, ShipFromFax, ShipFromContact1, ShipFromContact2, ShipFromAttention, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, AcVehicleID, AcDriverID, AcLocationFromDesc, AcLocationToDesc, AcLocationTransitDesc, AcCompanyID, AcCompanyName, AcVehicleDesc, AcDriverDesc}
            rowAcvw_popAcStockTransitMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_popAcStockTransitMRow)
            Return rowAcvw_popAcStockTransitMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockTransitMID(ByVal AcStockTransitMID As String) As Acvw_popAcStockTransitMRow
            Return CType(Me.Rows.Find(New Object() {AcStockTransitMID}),Acvw_popAcStockTransitMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_popAcStockTransitMDataTable = CType(MyBase.Clone,Acvw_popAcStockTransitMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_popAcStockTransitMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSelected = MyBase.Columns("Selected")
            Me.columnAcStockTransitMID = MyBase.Columns("AcStockTransitMID")
            Me.columnAcLocationIDFrom = MyBase.Columns("AcLocationIDFrom")
            Me.columnAcLocationIDTo = MyBase.Columns("AcLocationIDTo")
            Me.columnAcLocationIDTransit = MyBase.Columns("AcLocationIDTransit")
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
            Me.columnAcLocationFromDesc = MyBase.Columns("AcLocationFromDesc")
            Me.columnAcLocationToDesc = MyBase.Columns("AcLocationToDesc")
            Me.columnAcLocationTransitDesc = MyBase.Columns("AcLocationTransitDesc")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcCompanyName = MyBase.Columns("AcCompanyName")
            Me.columnAcVehicleDesc = MyBase.Columns("AcVehicleDesc")
            Me.columnAcDriverDesc = MyBase.Columns("AcDriverDesc")
        End Sub
        
    End Class
    
End Class

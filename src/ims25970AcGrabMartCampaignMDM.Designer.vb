Option Strict Off
Option Explicit On

Partial Public Class ims25970AcGrabMartCampaignMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabMartCampaignMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAcGrabMartCampaignMID As Global.System.Data.DataColumn
        
        Private columnAcGrabMartCampaignMDesc As Global.System.Data.DataColumn
        
        Private columnAcGrabMartStoreID As Global.System.Data.DataColumn
        
        Private columnCampaignStartDateTime As Global.System.Data.DataColumn
        
        Private columnCampaignEndDateTime As Global.System.Data.DataColumn
        
        Private columnCampaignMaxLimit As Global.System.Data.DataColumn
        
        Private columnCampaignMaxPerUser As Global.System.Data.DataColumn
        
        Private columnIsAllBuyerEntitled As Global.System.Data.DataColumn
        
        Private columnMinAmount As Global.System.Data.DataColumn
        
        Private columnBundleQty As Global.System.Data.DataColumn
        
        Private columnIsAllDayCampaign As Global.System.Data.DataColumn
        
        Private columnCampaignDiscountType As Global.System.Data.DataColumn
        
        Private columnCampaignDiscountCap As Global.System.Data.DataColumn
        
        Private columnCampaignDiscountValue As Global.System.Data.DataColumn
        
        Private columnCampaignDiscountScopeType As Global.System.Data.DataColumn
        
        Private columnCampaignCustomTag As Global.System.Data.DataColumn
        
        Private columnCampaignCustomTagValue As Global.System.Data.DataColumn
        
        Private columnGrabMartCampaignID As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcGrabMartStoreDesc As Global.System.Data.DataColumn
        
        Private columnIsBundlePromo As Global.System.Data.DataColumn
        
        Private columnIsSameItemBundle As Global.System.Data.DataColumn
        
        Private columnDiscountTypeDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcGrabMartStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabMartStoreDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsBundlePromoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBundlePromo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsSameItemBundleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSameItemBundle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiscountTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGrabMartCampaignMRow
            Get
                Return CType(Me.Rows(index),AcGrabMartCampaignMRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcGrabMartCampaignMRowChanging As AcGrabMartCampaignMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcGrabMartCampaignMRowChanged As AcGrabMartCampaignMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcGrabMartCampaignMRowDeleting As AcGrabMartCampaignMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AcGrabMartCampaignMRowDeleted As AcGrabMartCampaignMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAcGrabMartCampaignMRow(ByVal row As AcGrabMartCampaignMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAcGrabMartCampaignMRow( _
                    ByVal AcGrabMartCampaignMID As String,  _
                    ByVal AcGrabMartCampaignMDesc As String,  _
                    ByVal AcGrabMartStoreID As String,  _
                    ByVal CampaignStartDateTime As Date,  _
                    ByVal CampaignEndDateTime As Date,  _
                    ByVal CampaignMaxLimit As Integer,  _
                    ByVal CampaignMaxPerUser As Integer,  _
                    ByVal IsAllBuyerEntitled As String,  _
                    ByVal MinAmount As Decimal,  _
                    ByVal BundleQty As Integer,  _
                    ByVal IsAllDayCampaign As String,  _
                    ByVal CampaignDiscountType As String,  _
                    ByVal CampaignDiscountCap As Decimal,  _
                    ByVal CampaignDiscountValue As Decimal,  _
                    ByVal CampaignDiscountScopeType As String,  _
                    ByVal CampaignCustomTag As String,  _
                    ByVal CampaignCustomTagValue As String,  _
                    ByVal GrabMartCampaignID As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcGrabMartStoreDesc As String,  _
                    ByVal IsBundlePromo As String,  _
                    ByVal IsSameItemBundle As String,  _
                    ByVal DiscountTypeDesc As String) As AcGrabMartCampaignMRow
            Dim rowAcGrabMartCampaignMRow As AcGrabMartCampaignMRow = CType(Me.NewRow,AcGrabMartCampaignMRow)
            Dim columnValuesArray() As Object = New Object() {AcGrabMartCampaignMID, AcGrabMartCampaignMDesc, AcGrabMartStoreID, CampaignStartDateTime, CampaignEndDateTime, CampaignMaxLimit, CampaignMaxPerUser, IsAllBuyerEntitled, MinAmount, BundleQty, IsAllDayCampaign, CampaignDiscountType, CampaignDiscountCap, CampaignDiscountValue, CampaignDiscountScopeType, CampaignCustomTag, CampaignCustomTagValue, GrabMartCampaignID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcGrabMartStoreDesc, IsBundlePromo, IsSameItemBundle, DiscountTypeDesc}
            rowAcGrabMartCampaignMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGrabMartCampaignMRow)
            Return rowAcGrabMartCampaignMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAcGrabMartCampaignMID(ByVal AcGrabMartCampaignMID As String) As AcGrabMartCampaignMRow
            Return CType(Me.Rows.Find(New Object() {AcGrabMartCampaignMID}),AcGrabMartCampaignMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGrabMartCampaignMDataTable = CType(MyBase.Clone,AcGrabMartCampaignMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGrabMartCampaignMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGrabMartCampaignMID = MyBase.Columns("AcGrabMartCampaignMID")
            Me.columnAcGrabMartCampaignMDesc = MyBase.Columns("AcGrabMartCampaignMDesc")
            Me.columnAcGrabMartStoreID = MyBase.Columns("AcGrabMartStoreID")
            Me.columnCampaignStartDateTime = MyBase.Columns("CampaignStartDateTime")
            Me.columnCampaignEndDateTime = MyBase.Columns("CampaignEndDateTime")
            Me.columnCampaignMaxLimit = MyBase.Columns("CampaignMaxLimit")
            Me.columnCampaignMaxPerUser = MyBase.Columns("CampaignMaxPerUser")
            Me.columnIsAllBuyerEntitled = MyBase.Columns("IsAllBuyerEntitled")
            Me.columnMinAmount = MyBase.Columns("MinAmount")
            Me.columnBundleQty = MyBase.Columns("BundleQty")
            Me.columnIsAllDayCampaign = MyBase.Columns("IsAllDayCampaign")
            Me.columnCampaignDiscountType = MyBase.Columns("CampaignDiscountType")
            Me.columnCampaignDiscountCap = MyBase.Columns("CampaignDiscountCap")
            Me.columnCampaignDiscountValue = MyBase.Columns("CampaignDiscountValue")
            Me.columnCampaignDiscountScopeType = MyBase.Columns("CampaignDiscountScopeType")
            Me.columnCampaignCustomTag = MyBase.Columns("CampaignCustomTag")
            Me.columnCampaignCustomTagValue = MyBase.Columns("CampaignCustomTagValue")
            Me.columnGrabMartCampaignID = MyBase.Columns("GrabMartCampaignID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcGrabMartStoreDesc = MyBase.Columns("AcGrabMartStoreDesc")
            Me.columnIsBundlePromo = MyBase.Columns("IsBundlePromo")
            Me.columnIsSameItemBundle = MyBase.Columns("IsSameItemBundle")
            Me.columnDiscountTypeDesc = MyBase.Columns("DiscountTypeDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGrabMartCampaignMID = New Global.System.Data.DataColumn("AcGrabMartCampaignMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartCampaignMID)
            Me.columnAcGrabMartCampaignMDesc = New Global.System.Data.DataColumn("AcGrabMartCampaignMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartCampaignMDesc)
            Me.columnAcGrabMartStoreID = New Global.System.Data.DataColumn("AcGrabMartStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartStoreID)
            Me.columnCampaignStartDateTime = New Global.System.Data.DataColumn("CampaignStartDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignStartDateTime)
            Me.columnCampaignEndDateTime = New Global.System.Data.DataColumn("CampaignEndDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignEndDateTime)
            Me.columnCampaignMaxLimit = New Global.System.Data.DataColumn("CampaignMaxLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignMaxLimit)
            Me.columnCampaignMaxPerUser = New Global.System.Data.DataColumn("CampaignMaxPerUser", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignMaxPerUser)
            Me.columnIsAllBuyerEntitled = New Global.System.Data.DataColumn("IsAllBuyerEntitled", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllBuyerEntitled)
            Me.columnMinAmount = New Global.System.Data.DataColumn("MinAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAmount)
            Me.columnBundleQty = New Global.System.Data.DataColumn("BundleQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBundleQty)
            Me.columnIsAllDayCampaign = New Global.System.Data.DataColumn("IsAllDayCampaign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllDayCampaign)
            Me.columnCampaignDiscountType = New Global.System.Data.DataColumn("CampaignDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountType)
            Me.columnCampaignDiscountCap = New Global.System.Data.DataColumn("CampaignDiscountCap", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountCap)
            Me.columnCampaignDiscountValue = New Global.System.Data.DataColumn("CampaignDiscountValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountValue)
            Me.columnCampaignDiscountScopeType = New Global.System.Data.DataColumn("CampaignDiscountScopeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountScopeType)
            Me.columnCampaignCustomTag = New Global.System.Data.DataColumn("CampaignCustomTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignCustomTag)
            Me.columnCampaignCustomTagValue = New Global.System.Data.DataColumn("CampaignCustomTagValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignCustomTagValue)
            Me.columnGrabMartCampaignID = New Global.System.Data.DataColumn("GrabMartCampaignID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrabMartCampaignID)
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
            Me.columnAcGrabMartStoreDesc = New Global.System.Data.DataColumn("AcGrabMartStoreDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabMartStoreDesc)
            Me.columnIsBundlePromo = New Global.System.Data.DataColumn("IsBundlePromo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBundlePromo)
            Me.columnIsSameItemBundle = New Global.System.Data.DataColumn("IsSameItemBundle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSameItemBundle)
            Me.columnDiscountTypeDesc = New Global.System.Data.DataColumn("DiscountTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountTypeDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGrabMartCampaignMID}, true))
            Me.columnAcGrabMartCampaignMID.AllowDBNull = false
            Me.columnAcGrabMartCampaignMID.Unique = true
            Me.columnAcGrabMartCampaignMID.MaxLength = 40
            Me.columnAcGrabMartCampaignMDesc.AllowDBNull = false
            Me.columnAcGrabMartCampaignMDesc.MaxLength = 2147483647
            Me.columnAcGrabMartStoreID.AllowDBNull = false
            Me.columnAcGrabMartStoreID.MaxLength = 20
            Me.columnCampaignStartDateTime.AllowDBNull = false
            Me.columnCampaignEndDateTime.AllowDBNull = false
            Me.columnCampaignMaxLimit.AllowDBNull = false
            Me.columnCampaignMaxPerUser.AllowDBNull = false
            Me.columnIsAllBuyerEntitled.AllowDBNull = false
            Me.columnIsAllBuyerEntitled.MaxLength = 1
            Me.columnIsAllDayCampaign.AllowDBNull = false
            Me.columnIsAllDayCampaign.MaxLength = 1
            Me.columnCampaignDiscountType.AllowDBNull = false
            Me.columnCampaignDiscountType.MaxLength = 50
            Me.columnCampaignDiscountValue.AllowDBNull = false
            Me.columnCampaignDiscountScopeType.AllowDBNull = false
            Me.columnCampaignDiscountScopeType.MaxLength = 50
            Me.columnCampaignCustomTag.AllowDBNull = false
            Me.columnCampaignCustomTag.MaxLength = 1
            Me.columnCampaignCustomTagValue.MaxLength = 22
            Me.columnGrabMartCampaignID.MaxLength = 100
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            Me.columnAcGrabMartStoreDesc.Caption = "GrabMart Store Name"
            Me.columnAcGrabMartStoreDesc.MaxLength = 100
            Me.columnIsBundlePromo.Caption = "Is Bundle Promo"
            Me.columnIsBundlePromo.MaxLength = 1
            Me.columnIsSameItemBundle.Caption = "Is Same Item Bundle"
            Me.columnIsSameItemBundle.MaxLength = 1
            Me.columnDiscountTypeDesc.Caption = "Discount Type Description"
            Me.columnDiscountTypeDesc.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAcGrabMartCampaignMRow() As AcGrabMartCampaignMRow
            Return CType(Me.NewRow,AcGrabMartCampaignMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGrabMartCampaignMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGrabMartCampaignMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcGrabMartCampaignMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignMRowChanged(Me, New AcGrabMartCampaignMRowChangeEvent(CType(e.Row,AcGrabMartCampaignMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcGrabMartCampaignMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignMRowChanging(Me, New AcGrabMartCampaignMRowChangeEvent(CType(e.Row,AcGrabMartCampaignMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcGrabMartCampaignMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignMRowDeleted(Me, New AcGrabMartCampaignMRowChangeEvent(CType(e.Row,AcGrabMartCampaignMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcGrabMartCampaignMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcGrabMartCampaignMRowDeleting(Me, New AcGrabMartCampaignMRowChangeEvent(CType(e.Row,AcGrabMartCampaignMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAcGrabMartCampaignMRow(ByVal row As AcGrabMartCampaignMRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

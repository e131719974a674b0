Partial Public Class ims26010AcGrabFoodCampaignMDM
    Inherits Global.System.Data.DataSet

    Partial Public Class AcGrabFoodCampaignMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnAcGrabFoodCampaignMID As Global.System.Data.DataColumn

        Private columnAcGrabFoodCampaignMDesc As Global.System.Data.DataColumn

        Private columnAcGrabFoodStoreID As Global.System.Data.DataColumn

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

        Private columnGrabFoodCampaignID As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnStamp As Global.System.Data.DataColumn

        Private columnAcGrabFoodStoreDesc As Global.System.Data.DataColumn

        Private columnIsBundlePromo As Global.System.Data.DataColumn

        Private columnIsSameItemBundle As Global.System.Data.DataColumn

        Private columnDiscountTypeDesc As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property GrabFoodCampaignIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrabFoodCampaignID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AcGrabFoodStoreDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcGrabFoodStoreDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IsBundlePromoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBundlePromo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IsSameItemBundleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSameItemBundle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DiscountTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountTypeDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcGrabFoodCampaignMRow
            Get
                Return CType(Me.Rows(index), AcGrabFoodCampaignMRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcGrabFoodCampaignMRowChanging As AcGrabFoodCampaignMRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcGrabFoodCampaignMRowChanged As AcGrabFoodCampaignMRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcGrabFoodCampaignMRowDeleting As AcGrabFoodCampaignMRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcGrabFoodCampaignMRowDeleted As AcGrabFoodCampaignMRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddAcGrabFoodCampaignMRow(ByVal row As AcGrabFoodCampaignMRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddAcGrabFoodCampaignMRow( _
                    ByVal AcGrabFoodCampaignMID As String, _
                    ByVal AcGrabFoodCampaignMDesc As String, _
                    ByVal AcGrabFoodStoreID As String, _
                    ByVal CampaignStartDateTime As Date, _
                    ByVal CampaignEndDateTime As Date, _
                    ByVal CampaignMaxLimit As Integer, _
                    ByVal CampaignMaxPerUser As Integer, _
                    ByVal IsAllBuyerEntitled As String, _
                    ByVal MinAmount As Decimal, _
                    ByVal BundleQty As Integer, _
                    ByVal IsAllDayCampaign As String, _
                    ByVal CampaignDiscountType As String, _
                    ByVal CampaignDiscountCap As Decimal, _
                    ByVal CampaignDiscountValue As Decimal, _
                    ByVal CampaignDiscountScopeType As String, _
                    ByVal CampaignCustomTag As String, _
                    ByVal CampaignCustomTagValue As String, _
                    ByVal GrabFoodCampaignID As String, _
                    ByVal CreateBy As String, _
                    ByVal CreateDate As Date, _
                    ByVal EditBy As String, _
                    ByVal EditDate As Date, _
                    ByVal Stamp As Integer, _
                    ByVal AcGrabFoodStoreDesc As String, _
                    ByVal IsBundlePromo As String, _
                    ByVal IsSameItemBundle As String, _
                    ByVal DiscountTypeDesc As String) As AcGrabFoodCampaignMRow
            Dim rowAcGrabFoodCampaignMRow As AcGrabFoodCampaignMRow = CType(Me.NewRow, AcGrabFoodCampaignMRow)
            Dim columnValuesArray() As Object = New Object() {AcGrabFoodCampaignMID, AcGrabFoodCampaignMDesc, AcGrabFoodStoreID, CampaignStartDateTime, CampaignEndDateTime, CampaignMaxLimit, CampaignMaxPerUser, IsAllBuyerEntitled, MinAmount, BundleQty, IsAllDayCampaign, CampaignDiscountType, CampaignDiscountCap, CampaignDiscountValue, CampaignDiscountScopeType, CampaignCustomTag, CampaignCustomTagValue, GrabFoodCampaignID, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcGrabFoodStoreDesc, IsBundlePromo, IsSameItemBundle, DiscountTypeDesc}
            rowAcGrabFoodCampaignMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcGrabFoodCampaignMRow)
            Return rowAcGrabFoodCampaignMRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByAcGrabFoodCampaignMID(ByVal AcGrabFoodCampaignMID As String) As AcGrabFoodCampaignMRow
            Return CType(Me.Rows.Find(New Object() {AcGrabFoodCampaignMID}), AcGrabFoodCampaignMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcGrabFoodCampaignMDataTable = CType(MyBase.Clone, AcGrabFoodCampaignMDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcGrabFoodCampaignMDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcGrabFoodCampaignMID = MyBase.Columns("AcGrabFoodCampaignMID")
            Me.columnAcGrabFoodCampaignMDesc = MyBase.Columns("AcGrabFoodCampaignMDesc")
            Me.columnAcGrabFoodStoreID = MyBase.Columns("AcGrabFoodStoreID")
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
            Me.columnGrabFoodCampaignID = MyBase.Columns("GrabFoodCampaignID")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnAcGrabFoodStoreDesc = MyBase.Columns("AcGrabFoodStoreDesc")
            Me.columnIsBundlePromo = MyBase.Columns("IsBundlePromo")
            Me.columnIsSameItemBundle = MyBase.Columns("IsSameItemBundle")
            Me.columnDiscountTypeDesc = MyBase.Columns("DiscountTypeDesc")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnAcGrabFoodCampaignMID = New Global.System.Data.DataColumn("AcGrabFoodCampaignMID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodCampaignMID)
            Me.columnAcGrabFoodCampaignMDesc = New Global.System.Data.DataColumn("AcGrabFoodCampaignMDesc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodCampaignMDesc)
            Me.columnAcGrabFoodStoreID = New Global.System.Data.DataColumn("AcGrabFoodStoreID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodStoreID)
            Me.columnCampaignStartDateTime = New Global.System.Data.DataColumn("CampaignStartDateTime", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignStartDateTime)
            Me.columnCampaignEndDateTime = New Global.System.Data.DataColumn("CampaignEndDateTime", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignEndDateTime)
            Me.columnCampaignMaxLimit = New Global.System.Data.DataColumn("CampaignMaxLimit", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignMaxLimit)
            Me.columnCampaignMaxPerUser = New Global.System.Data.DataColumn("CampaignMaxPerUser", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignMaxPerUser)
            Me.columnIsAllBuyerEntitled = New Global.System.Data.DataColumn("IsAllBuyerEntitled", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllBuyerEntitled)
            Me.columnMinAmount = New Global.System.Data.DataColumn("MinAmount", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAmount)
            Me.columnBundleQty = New Global.System.Data.DataColumn("BundleQty", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBundleQty)
            Me.columnIsAllDayCampaign = New Global.System.Data.DataColumn("IsAllDayCampaign", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllDayCampaign)
            Me.columnCampaignDiscountType = New Global.System.Data.DataColumn("CampaignDiscountType", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountType)
            Me.columnCampaignDiscountCap = New Global.System.Data.DataColumn("CampaignDiscountCap", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountCap)
            Me.columnCampaignDiscountValue = New Global.System.Data.DataColumn("CampaignDiscountValue", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountValue)
            Me.columnCampaignDiscountScopeType = New Global.System.Data.DataColumn("CampaignDiscountScopeType", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignDiscountScopeType)
            Me.columnCampaignCustomTag = New Global.System.Data.DataColumn("CampaignCustomTag", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignCustomTag)
            Me.columnCampaignCustomTagValue = New Global.System.Data.DataColumn("CampaignCustomTagValue", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampaignCustomTagValue)
            Me.columnGrabFoodCampaignID = New Global.System.Data.DataColumn("GrabFoodCampaignID", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrabFoodCampaignID)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcGrabFoodStoreDesc = New Global.System.Data.DataColumn("AcGrabFoodStoreDesc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodStoreDesc)
            Me.columnIsBundlePromo = New Global.System.Data.DataColumn("IsBundlePromo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBundlePromo)
            Me.columnIsSameItemBundle = New Global.System.Data.DataColumn("IsSameItemBundle", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSameItemBundle)
            Me.columnDiscountTypeDesc = New Global.System.Data.DataColumn("DiscountTypeDesc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountTypeDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcGrabFoodCampaignMID}, True))
            Me.columnAcGrabFoodCampaignMID.AllowDBNull = False
            Me.columnAcGrabFoodCampaignMID.Unique = True
            Me.columnAcGrabFoodCampaignMID.MaxLength = 40
            Me.columnAcGrabFoodCampaignMDesc.AllowDBNull = False
            Me.columnAcGrabFoodCampaignMDesc.MaxLength = 2147483647
            Me.columnAcGrabFoodStoreID.AllowDBNull = False
            Me.columnAcGrabFoodStoreID.MaxLength = 20
            Me.columnCampaignStartDateTime.AllowDBNull = False
            Me.columnCampaignEndDateTime.AllowDBNull = False
            Me.columnCampaignMaxLimit.AllowDBNull = False
            Me.columnCampaignMaxPerUser.AllowDBNull = False
            Me.columnIsAllBuyerEntitled.AllowDBNull = False
            Me.columnIsAllBuyerEntitled.MaxLength = 1
            Me.columnIsAllDayCampaign.AllowDBNull = False
            Me.columnIsAllDayCampaign.MaxLength = 1
            Me.columnCampaignDiscountType.AllowDBNull = False
            Me.columnCampaignDiscountType.MaxLength = 50
            Me.columnCampaignDiscountValue.AllowDBNull = False
            Me.columnCampaignDiscountScopeType.AllowDBNull = False
            Me.columnCampaignDiscountScopeType.MaxLength = 50
            Me.columnCampaignCustomTag.AllowDBNull = False
            Me.columnCampaignCustomTag.MaxLength = 1
            Me.columnCampaignCustomTagValue.MaxLength = 22
            Me.columnGrabFoodCampaignID.MaxLength = 100
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = False
            Me.columnAcGrabFoodStoreDesc.Caption = "GrabFood Store Name"
            Me.columnAcGrabFoodStoreDesc.MaxLength = 100
            Me.columnIsBundlePromo.Caption = "Is Bundle Promo"
            Me.columnIsBundlePromo.MaxLength = 1
            Me.columnIsSameItemBundle.Caption = "Is Same Item Bundle"
            Me.columnIsSameItemBundle.MaxLength = 1
            Me.columnDiscountTypeDesc.Caption = "Discount Type Description"
            Me.columnDiscountTypeDesc.MaxLength = 200
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewAcGrabFoodCampaignMRow() As AcGrabFoodCampaignMRow
            Return CType(Me.NewRow, AcGrabFoodCampaignMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcGrabFoodCampaignMRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcGrabFoodCampaignMRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcGrabFoodCampaignMRowChanged(Me, New AcGrabFoodCampaignMRowChangeEvent(CType(e.Row, AcGrabFoodCampaignMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcGrabFoodCampaignMRowChanging(Me, New AcGrabFoodCampaignMRowChangeEvent(CType(e.Row, AcGrabFoodCampaignMRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcGrabFoodCampaignMRowDeleted(Me, New AcGrabFoodCampaignMRowChangeEvent(CType(e.Row, AcGrabFoodCampaignMRow), e.Action))
        End Sub
    End Class

End Class

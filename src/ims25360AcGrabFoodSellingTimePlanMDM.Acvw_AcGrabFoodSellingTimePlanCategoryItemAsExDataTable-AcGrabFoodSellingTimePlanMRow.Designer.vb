Option Strict Off
Option Explicit On

Partial Public Class ims25360AcGrabFoodSellingTimePlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow( _
                    ByVal AcGrabFoodSellingTimePlanMID As String,  _
                    ByVal AcGrabFoodSellingTimePlanMDesc As String,  _
                    ByVal AcGrabFoodSellingTimePlanSchMID As String,  _
                    ByVal AcGrabFoodSellingTimePlanSchMDesc As String,  _
                    ByVal EffectiveFrom As Date,  _
                    ByVal InvalidFrom As Date,  _
                    ByVal IsAllDayEvent As String,  _
                    ByVal AcGrabFoodSellingTimePlanCategoryAsID As String,  _
                    ByVal AcGrabFoodCategoryID As String,  _
                    ByVal AcGrabFoodCategoryName As String,  _
                    ByVal AcGrabFoodSellingTimePlanCategoryItemAsID As String,  _
                    ByVal AcGrabFoodItemID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal StockBarcode As String,  _
                    ByVal IsSpecialTypeItem As String,  _
                    ByVal MenuItemName As String,  _
                    ByVal MenuItemDescription As String,  _
                    ByVal ItemPrice As Decimal,  _
                    ByVal IsTaxable As String,  _
                    ByVal AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID As String,  _
                    ByVal AcGrabFoodModifierGroupID As String,  _
                    ByVal AcGrabFoodModifierGroupName As String,  _
                    ByVal ModiferPrice As Decimal,  _
                    ByVal AcGrabFoodModifierItemID As String,  _
                    ByVal AcGrabFoodModifierItemName As String,  _
                    ByVal ModifierItemStockID As String,  _
                    ByVal ModifierItemStockUomID As String,  _
                    ByVal ModifierItemBarcode As String,  _
                    ByVal ModifierItemPrice As Decimal) As Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow
            Dim rowAcvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow As Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow = CType(Me.NewRow,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow)
            Dim columnValuesArray() As Object = New Object() {AcGrabFoodSellingTimePlanMID, AcGrabFoodSellingTimePlanMDesc, AcGrabFoodSellingTimePlanSchMID, AcGrabFoodSellingTimePlanSchMDesc, EffectiveFrom, InvalidFrom, IsAllDayEvent, AcGrabFoodSellingTimePlanCategoryAsID, AcGrabFoodCategoryID, AcGrabFoodCategoryName, AcGrabFoodSellingTimePlanCategoryItemAsID, AcGrabFoodItemID, AcStockID, AcStockUOMID, StockBarcode, IsSpecialTypeItem, MenuItemName, MenuItemDescription, ItemPrice, IsTaxable, AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID, AcGrabFoodModifierGroupID, AcGrabFoodModifierGroupName, ModiferPrice, AcGrabFoodModifierItemID, AcGrabFoodModifierItemName, ModifierItemStockID, ModifierItemStockUomID, ModifierItemBarcode, ModifierItemPrice}
            rowAcvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow)
            Return rowAcvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExDataTable = CType(MyBase.Clone,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcGrabFoodSellingTimePlanMID = MyBase.Columns("AcGrabFoodSellingTimePlanMID")
            Me.columnAcGrabFoodSellingTimePlanMDesc = MyBase.Columns("AcGrabFoodSellingTimePlanMDesc")
            Me.columnAcGrabFoodSellingTimePlanSchMID = MyBase.Columns("AcGrabFoodSellingTimePlanSchMID")
            Me.columnAcGrabFoodSellingTimePlanSchMDesc = MyBase.Columns("AcGrabFoodSellingTimePlanSchMDesc")
            Me.columnEffectiveFrom = MyBase.Columns("EffectiveFrom")
            Me.columnInvalidFrom = MyBase.Columns("InvalidFrom")
            Me.columnIsAllDayEvent = MyBase.Columns("IsAllDayEvent")
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID = MyBase.Columns("AcGrabFoodSellingTimePlanCategoryAsID")
            Me.columnAcGrabFoodCategoryID = MyBase.Columns("AcGrabFoodCategoryID")
            Me.columnAcGrabFoodCategoryName = MyBase.Columns("AcGrabFoodCategoryName")
            Me.columnAcGrabFoodSellingTimePlanCategoryItemAsID = MyBase.Columns("AcGrabFoodSellingTimePlanCategoryItemAsID")
            Me.columnAcGrabFoodItemID = MyBase.Columns("AcGrabFoodItemID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnStockBarcode = MyBase.Columns("StockBarcode")
            Me.columnIsSpecialTypeItem = MyBase.Columns("IsSpecialTypeItem")
            Me.columnMenuItemName = MyBase.Columns("MenuItemName")
            Me.columnMenuItemDescription = MyBase.Columns("MenuItemDescription")
            Me.columnItemPrice = MyBase.Columns("ItemPrice")
            Me.columnIsTaxable = MyBase.Columns("IsTaxable")
            Me.columnAcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID = MyBase.Columns("AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID")
            Me.columnAcGrabFoodModifierGroupID = MyBase.Columns("AcGrabFoodModifierGroupID")
            Me.columnAcGrabFoodModifierGroupName = MyBase.Columns("AcGrabFoodModifierGroupName")
            Me.columnModiferPrice = MyBase.Columns("ModiferPrice")
            Me.columnAcGrabFoodModifierItemID = MyBase.Columns("AcGrabFoodModifierItemID")
            Me.columnAcGrabFoodModifierItemName = MyBase.Columns("AcGrabFoodModifierItemName")
            Me.columnModifierItemStockID = MyBase.Columns("ModifierItemStockID")
            Me.columnModifierItemStockUomID = MyBase.Columns("ModifierItemStockUomID")
            Me.columnModifierItemBarcode = MyBase.Columns("ModifierItemBarcode")
            Me.columnModifierItemPrice = MyBase.Columns("ModifierItemPrice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcGrabFoodSellingTimePlanMID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanMID)
            Me.columnAcGrabFoodSellingTimePlanMDesc = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanMDesc)
            Me.columnAcGrabFoodSellingTimePlanSchMID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanSchMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanSchMID)
            Me.columnAcGrabFoodSellingTimePlanSchMDesc = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanSchMDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanSchMDesc)
            Me.columnEffectiveFrom = New Global.System.Data.DataColumn("EffectiveFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveFrom)
            Me.columnInvalidFrom = New Global.System.Data.DataColumn("InvalidFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvalidFrom)
            Me.columnIsAllDayEvent = New Global.System.Data.DataColumn("IsAllDayEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllDayEvent)
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanCategoryAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanCategoryAsID)
            Me.columnAcGrabFoodCategoryID = New Global.System.Data.DataColumn("AcGrabFoodCategoryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodCategoryID)
            Me.columnAcGrabFoodCategoryName = New Global.System.Data.DataColumn("AcGrabFoodCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodCategoryName)
            Me.columnAcGrabFoodSellingTimePlanCategoryItemAsID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanCategoryItemAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanCategoryItemAsID)
            Me.columnAcGrabFoodItemID = New Global.System.Data.DataColumn("AcGrabFoodItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodItemID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockBarcode = New Global.System.Data.DataColumn("StockBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBarcode)
            Me.columnIsSpecialTypeItem = New Global.System.Data.DataColumn("IsSpecialTypeItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSpecialTypeItem)
            Me.columnMenuItemName = New Global.System.Data.DataColumn("MenuItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuItemName)
            Me.columnMenuItemDescription = New Global.System.Data.DataColumn("MenuItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuItemDescription)
            Me.columnItemPrice = New Global.System.Data.DataColumn("ItemPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPrice)
            Me.columnIsTaxable = New Global.System.Data.DataColumn("IsTaxable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTaxable)
            Me.columnAcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID = New Global.System.Data.DataColumn("AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID)
            Me.columnAcGrabFoodModifierGroupID = New Global.System.Data.DataColumn("AcGrabFoodModifierGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierGroupID)
            Me.columnAcGrabFoodModifierGroupName = New Global.System.Data.DataColumn("AcGrabFoodModifierGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierGroupName)
            Me.columnModiferPrice = New Global.System.Data.DataColumn("ModiferPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModiferPrice)
            Me.columnAcGrabFoodModifierItemID = New Global.System.Data.DataColumn("AcGrabFoodModifierItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierItemID)
            Me.columnAcGrabFoodModifierItemName = New Global.System.Data.DataColumn("AcGrabFoodModifierItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcGrabFoodModifierItemName)
            Me.columnModifierItemStockID = New Global.System.Data.DataColumn("ModifierItemStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemStockID)
            Me.columnModifierItemStockUomID = New Global.System.Data.DataColumn("ModifierItemStockUomID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemStockUomID)
            Me.columnModifierItemBarcode = New Global.System.Data.DataColumn("ModifierItemBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemBarcode)
            Me.columnModifierItemPrice = New Global.System.Data.DataColumn("ModifierItemPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierItemPrice)
            Me.columnAcGrabFoodSellingTimePlanMID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanMID.MaxLength = 20
            Me.columnAcGrabFoodSellingTimePlanMDesc.MaxLength = 100
            Me.columnAcGrabFoodSellingTimePlanSchMID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanSchMID.Caption = "Schedule ID"
            Me.columnAcGrabFoodSellingTimePlanSchMID.MaxLength = 40
            Me.columnAcGrabFoodSellingTimePlanSchMDesc.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanSchMDesc.Caption = "Schedule Description"
            Me.columnAcGrabFoodSellingTimePlanSchMDesc.MaxLength = 100
            Me.columnEffectiveFrom.AllowDBNull = false
            Me.columnEffectiveFrom.Caption = "Effective From"
            Me.columnInvalidFrom.AllowDBNull = false
            Me.columnInvalidFrom.Caption = "Invalid From"
            Me.columnIsAllDayEvent.AllowDBNull = false
            Me.columnIsAllDayEvent.Caption = "All Day Event"
            Me.columnIsAllDayEvent.MaxLength = 1
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID.Caption = "Category Record ID"
            Me.columnAcGrabFoodSellingTimePlanCategoryAsID.MaxLength = 40
            Me.columnAcGrabFoodCategoryID.AllowDBNull = false
            Me.columnAcGrabFoodCategoryID.Caption = "Category ID"
            Me.columnAcGrabFoodCategoryID.MaxLength = 20
            Me.columnAcGrabFoodCategoryName.AllowDBNull = false
            Me.columnAcGrabFoodCategoryName.Caption = "Category Name"
            Me.columnAcGrabFoodCategoryName.MaxLength = 60
            Me.columnAcGrabFoodSellingTimePlanCategoryItemAsID.AllowDBNull = false
            Me.columnAcGrabFoodSellingTimePlanCategoryItemAsID.Caption = "Category Item Record ID"
            Me.columnAcGrabFoodSellingTimePlanCategoryItemAsID.MaxLength = 40
            Me.columnAcGrabFoodItemID.Caption = "Grab Food Item ID"
            Me.columnAcGrabFoodItemID.MaxLength = 40
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "UoM"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockBarcode.AllowDBNull = false
            Me.columnStockBarcode.Caption = "Barcode"
            Me.columnStockBarcode.MaxLength = 40
            Me.columnIsSpecialTypeItem.Caption = "Is Special"
            Me.columnIsSpecialTypeItem.MaxLength = 1
            Me.columnMenuItemName.Caption = "Menu Item Name"
            Me.columnMenuItemName.MaxLength = 80
            Me.columnMenuItemDescription.Caption = "Menu Item Description"
            Me.columnMenuItemDescription.MaxLength = 300
            Me.columnItemPrice.Caption = "Item Price"
            Me.columnIsTaxable.Caption = "Is Taxable"
            Me.columnIsTaxable.MaxLength = 1
            Me.columnAcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID.Caption = "Category Item Modifer Group Record ID"
            Me.columnAcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID.MaxLength = 40
            Me.columnAcGrabFoodModifierGroupID.Caption = "Modifier Group ID"
            Me.columnAcGrabFoodModifierGroupID.MaxLength = 20
            Me.columnAcGrabFoodModifierGroupName.Caption = "Modifier Group Name"
            Me.columnAcGrabFoodModifierGroupName.MaxLength = 50
            Me.columnModiferPrice.Caption = "Modifer Price"
            Me.columnAcGrabFoodModifierItemID.Caption = "Modifier Item"
            Me.columnAcGrabFoodModifierItemID.MaxLength = 20
            Me.columnAcGrabFoodModifierItemName.Caption = "Name"
            Me.columnAcGrabFoodModifierItemName.MaxLength = 40
            Me.columnModifierItemStockID.Caption = "Modifier Item Stock ID"
            Me.columnModifierItemStockID.MaxLength = 40
            Me.columnModifierItemStockUomID.Caption = "Modifier Item Stock Uom ID"
            Me.columnModifierItemStockUomID.MaxLength = 20
            Me.columnModifierItemBarcode.Caption = "Modifier Item Barcode"
            Me.columnModifierItemBarcode.MaxLength = 40
            Me.columnModifierItemPrice.Caption = "Modifier Item Price"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow() As Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow
            Return CType(Me.NewRow,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChangedEvent) Is Nothing) Then
                RaiseEvent Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChanged(Me, New Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChanging(Me, New Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowDeleted(Me, New Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowDeleting(Me, New Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRowChangeEvent(CType(e.Row,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow(ByVal row As Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ims25360AcGrabFoodSellingTimePlanMDM = New ims25360AcGrabFoodSellingTimePlanMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcGrabFoodSellingTimePlanMRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGrabFoodSellingTimePlanM As AcGrabFoodSellingTimePlanMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGrabFoodSellingTimePlanM = CType(Me.Table,AcGrabFoodSellingTimePlanMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanMID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodSellingTimePlanM.AcGrabFoodSellingTimePlanMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanM.AcGrabFoodSellingTimePlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanM.AcGrabFoodSellingTimePlanMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodSellingTimePlanMDesc' in table 'AcGrabFoodSellingTime"& _ 
                            "PlanM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanM.AcGrabFoodSellingTimePlanMDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

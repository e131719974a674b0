' Holds stock records in a typed table that inherits TypedTableBase, so each row is an
' AcStockPriceUpdaterDRow and the table can be enumerated as those rows. The table hands out its
' DataColumn objects through read-only properties. They cover descriptions, barcode, units,
' grouping IDs with their descriptions, audit fields, and Old and New pairs for the IsGSTInclusive
' flags, the tax IDs and the sell alert limits. Rows go in through AddAcStockPriceUpdaterDRow,
' which passes them to Rows.Add. They come out through the default Item indexer and Count, both of
' which read Rows at the moment of the call.
Partial Public Class ims21570AcStockPriceUpdaterDM
    Inherits Global.System.Data.DataSet

    Partial Public Class AcStockPriceUpdaterDDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockPriceUpdaterDRow)

        ''' <summary>
        ''' Every member of this table carries DebuggerNonUserCode, so with Just My Code turned on
        ''' the debugger steps over these getters and a breakpoint inside one may not stop.
        ''' GeneratedCode marks the members as tool-produced, so code analyzers treat them as
        ''' generated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewStockPrice5Column() As Global.System.Data.DataColumn
            Get
                ' Each column accessor returns the stored DataColumn field itself, so repeated
                ' calls yield the same instance. Reference comparison against a column taken from
                ' an event argument works. Passing the column object to row indexers avoids a
                ' lookup by name string.
                Return Me.columnNewStockPrice5
            End Get
        End Property

        ''' <summary>
        ''' The three ItemRemark accessors differ only in the field they return. Picking the wrong
        ''' one still compiles and silently reads or writes another remark slot's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark1Column() As Global.System.Data.DataColumn
            Get
                ' If this field has not been assigned yet, the getter returns Nothing. The failure
                ' then shows up later, when that Nothing reaches a DataRow indexer that takes a
                ' DataColumn and throws ArgumentNullException.
                Return Me.columnItemRemark1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ItemRemark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRemark3
            End Get
        End Property

        ''' <summary>
        ''' CreateBy and CreateDate form one audit pair, and EditBy and EditDate form the next. The
        ''' getters only return columns, so nothing here records a user or a time when a row is
        ''' added or changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                ' EditDate is a separate column from CreateDate. A row that is added and never
                ' edited keeps whatever EditDate the caller gave it, because these getters neither
                ' copy one date into the other nor compare them.
                Return Me.columnEditDate
            End Get
        End Property

        ''' <summary>
        ''' Stamp is returned exactly like every other column. The getter adds no read-only or
        ''' concurrency handling of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        ''' <summary>
        ''' StockDescription1 and StockDescription2 are separate columns, and neither getter
        ''' combines them. A caller that wants both texts has to read each column in turn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockDescription2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription2
            End Get
        End Property

        ''' <summary>
        ''' StockUOMRate sits among the stock detail columns. The other unit columns,
        ''' AcStockUOMIDBaseID, AcStockUOMDesc and AcStockUOMDescBase, come later after StockISBN,
        ''' so code that gathers every unit field must look in both places.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockUOMRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockUOMRate
            End Get
        End Property

        ''' <summary>
        ''' StockBarcode and the later StockArticleNo and StockISBN are independent columns. No
        ''' getter here checks that a barcode, article number or ISBN is unique across rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBarcode
            End Get
        End Property

        ''' <summary>
        ''' Each of the eight ID accessors, from brand to UD group 3, has a matching Desc accessor
        ''' further down in the same order: brand, category, group, color, size, then UD groups 1 to
        ''' 3. The getters keep no link between an ID and its description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockBrandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockColorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockSizeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeID
            End Get
        End Property

        ''' <summary>
        ''' The UD group IDs are three fixed accessors numbered 1 to 3, and the getters take no
        ''' index. To choose one by number, map 1, 2 and 3 to these properties explicitly; a value
        ''' such as 4 has no column to map to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUDGroup1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUDGroup2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUDGroup3IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockArticleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockArticleNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property StockISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockISBN
            End Get
        End Property

        ''' <summary>
        ''' The base unit ID is named with IDBase, while its description is named
        ''' AcStockUOMDescBase. Both Base columns are separate from AcStockUOMDesc, so a single row
        ''' can carry a unit description and a base unit description side by side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUOMIDBaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMIDBaseID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUOMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUOMDescBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMDescBase
            End Get
        End Property

        ''' <summary>
        ''' The Desc accessors begin here, in the same order as the ID accessors above. An ID and
        ''' its Desc are independent values, so changing one through a row leaves the other as it
        ''' was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockBrandDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockCategoryDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockColorDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockColorDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockSizeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockSizeDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUDGroup1DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup1Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUDGroup2DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup2Desc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AcStockUDGroup3DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUDGroup3Desc
            End Get
        End Property

        ''' <summary>
        ''' The Old and New flag accessors come in the same order as their fields, slot 1 to 5 on
        ''' each side. A property name is always its field name without the column prefix and with
        ''' Column appended.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldStockIsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                ' Slot 1 has no Price1 in its name, while slots 2 to 5 insert Price2 to Price5.
                ' Code that builds the name from a slot number must therefore treat slot 1 apart.
                ' For example, slot 3 gives OldStockPrice3IsGSTInclusive, but slot 1 gives
                ' OldStockIsGSTInclusive, not OldStockPrice1IsGSTInclusive.
                Return Me.columnOldStockIsGSTInclusive
            End Get
        End Property

        ''' <summary>
        ''' For any slot, the Old and New accessors return two different column objects. Writing the
        ''' New flag through a row therefore leaves the Old flag unchanged, and the reverse holds as
        ''' well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldStockPrice2IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice2IsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldStockPrice3IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice3IsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldStockPrice4IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice4IsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldStockPrice5IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldStockPrice5IsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewStockIsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                ' The New side follows the same naming rule: slot 1 is NewStockIsGSTInclusive, and
                ' slots 2 to 5 carry Price2 to Price5.
                Return Me.columnNewStockIsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewStockPrice2IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewStockPrice2IsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewStockPrice3IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewStockPrice3IsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewStockPrice4IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewStockPrice4IsGSTInclusive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewStockPrice5IsGSTInclusiveColumn() As Global.System.Data.DataColumn
            Get
                ' This flag column is distinct from NewStockPrice5Column at the top of the table.
                ' Because both names start with NewStockPrice5, a name search or a StartsWith
                ' match on that prefix returns both columns.
                Return Me.columnNewStockPrice5IsGSTInclusive
            End Get
        End Property

        ''' <summary>
        ''' The tax ID accessors expose the four plain fields first and the four SST fields after,
        ''' matching the field order above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldTaxIDSupplyColumn() As Global.System.Data.DataColumn
            Get
                ' The plain and SST variants on one side are separate columns. Setting
                ' OldTaxIDSupply leaves OldTaxIDSupplySST untouched, so each one must be written
                ' on its own.
                Return Me.columnOldTaxIDSupply
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldTaxIDPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldTaxIDPurchase
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewTaxIDSupplyColumn() As Global.System.Data.DataColumn
            Get
                ' Supply comes before Purchase on both sides. Old Supply therefore pairs with New
                ' Supply two accessors later, and Old Purchase pairs with New Purchase in the same
                ' way.
                Return Me.columnNewTaxIDSupply
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewTaxIDPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewTaxIDPurchase
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldTaxIDSupplySSTColumn() As Global.System.Data.DataColumn
            Get
                ' Within the SST group the order is Old Supply, Old Purchase, New Supply, New
                ' Purchase. Pairing rules written for the plain group carry over here unchanged.
                Return Me.columnOldTaxIDSupplySST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldTaxIDPurchaseSSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldTaxIDPurchaseSST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewTaxIDSupplySSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewTaxIDSupplySST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewTaxIDPurchaseSSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewTaxIDPurchaseSST
            End Get
        End Property

        ''' <summary>
        ''' The alert limit accessors follow the interleaved field order: Old Min, New Min, Old Max,
        ''' New Max.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldPriceSellAlertLevelMinValueColumn() As Global.System.Data.DataColumn
            Get
                ' Min and Max are separate columns, and these getters enforce no ordering between
                ' them. A row can hold Min 50 and Max 20 without any error coming from these
                ' accessors.
                Return Me.columnOldPriceSellAlertLevelMinValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewPriceSellAlertLevelMinValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewPriceSellAlertLevelMinValue
            End Get
        End Property

        ''' <summary>
        ''' The alert band is stored as four independent columns. An Old-versus-New comparison of
        ''' the band therefore takes two separate comparisons, one for Min and one for Max.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OldPriceSellAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldPriceSellAlertLevelMaxValue
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NewPriceSellAlertLevelMaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewPriceSellAlertLevelMaxValue
            End Get
        End Property

        ''' <summary>
        ''' Count is read again on each call, but a VB For loop evaluates its upper bound only once.
        ''' With 3 rows, For i = 0 To Count - 1 runs i = 0, 1 and 2. If the body removes a row at i
        ''' = 0, only 2 rows remain, and Item(2) then throws. Loops that add or remove rows should
        ''' re-read Count on each pass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count reads Rows.Count at the moment of the call, so it includes rows added but
                ' not yet accepted. Rows marked Deleted are still counted until AcceptChanges
                ' removes them. Because it is an instance member, VB binds table.Count to this
                ' property rather than the LINQ Count() extension over the typed rows.
                ' Browsable(False) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default lets callers write table(i) instead of table.Item(i). The same index rules apply
        ''' either way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As AcStockPriceUpdaterDRow
            Get
                ' The index is zero-based and follows the order of Rows. An index below 0 or at or
                ' beyond Count makes Rows(index) throw IndexOutOfRangeException, not
                ' ArgumentOutOfRangeException. CType throws InvalidCastException if the row stored
                ' there is not an AcStockPriceUpdaterDRow.
                Return CType(Me.Rows(index), AcStockPriceUpdaterDRow)
            End Get
        End Property

        ''' <summary>
        ''' Use this rather than Rows.Add when the caller only holds the typed row. It performs no
        ''' checks of its own, so every failure listed above reaches the caller unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddAcStockPriceUpdaterDRow(ByVal row As AcStockPriceUpdaterDRow)
            ' The row must have been created by this table's NewRow and must not already be in it.
            ' Adding it a second time, or adding a row that belongs to another table, throws
            ' ArgumentException. Passing Nothing throws ArgumentNullException. A unique or primary
            ' key violation throws ConstraintException and leaves the row out. On success the row
            ' state becomes Added and Count rises by one before the call returns.
            Me.Rows.Add(row)
        End Sub

    End Class

End Class

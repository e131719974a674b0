' Holds one typed table of promotion-day schedule rows inside a DataSet, with twelve columns keyed
' by a 40-character string ID. Building the table runs InitClass, which creates the columns, the
' primary-key constraint and the null and length rules. Deserializing or cloning instead runs
' InitVars, which points the column fields at columns that already exist, looking them up by name.
' Typed accessors, adders and a key lookup work with those fields. The row-event overrides first
' run the base DataTable handling and then raise typed events that carry the row already cast.
Partial Public Class ims20751AcPromotionBuyAndFreeSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcPromotionBuyAndFreePlanSchPromoDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcPromotionBuyAndFreePlanSchPromoDayRow)
        
        ''' <summary>
        ''' Builds an empty table. The table name is set first, then InitClass runs between
        ''' BeginInit and EndInit, so the columns and the key constraint are added as one
        ''' initialization step before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcPromotionBuyAndFreePlanSchPromoDay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table; it adds no columns and does not
        ''' run InitClass or InitVars. The table passed in must belong to a DataSet, because its
        ''' DataSet property is read here without a Nothing check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' owning DataSet, so a table that matches its DataSet keeps taking those values from
            ' the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so "en-US" against "th-TH" copies the
            ' table's locale, while two equal names leave it unset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization restores the columns from info, so InitVars only has to find them by name.
        ''' Running InitClass here would add a second set of columns with the same names, and
        ''' DataColumnCollection throws on a duplicate name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoDayIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns a field that InitClass or InitVars sets; before one
                ' of them runs, the field is Nothing.
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoDayID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionBuyAndFreePlanSchPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionBuyAndFreePlanSchPromoMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsPromoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPromoDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoDayCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoDayCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PromoEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromoEndTime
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted until changes are
                ' accepted, so this can be higher than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcPromotionBuyAndFreePlanSchPromoDayRow
            Get
                ' Out-of-range indexes throw from Rows; the cast works because NewRowFromBuilder
                ' creates every row as the typed row class.
                Return CType(Me.Rows(index),AcPromotionBuyAndFreePlanSchPromoDayRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the overrides at the end of the class, after the base
        ''' DataTable has done its own handling.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionBuyAndFreePlanSchPromoDayRowChanging As AcPromotionBuyAndFreePlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionBuyAndFreePlanSchPromoDayRowChanged As AcPromotionBuyAndFreePlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionBuyAndFreePlanSchPromoDayRowDeleting As AcPromotionBuyAndFreePlanSchPromoDayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcPromotionBuyAndFreePlanSchPromoDayRowDeleted As AcPromotionBuyAndFreePlanSchPromoDayRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have come from this table's NewRow or
        ''' NewAcPromotionBuyAndFreePlanSchPromoDayRow; DataRowCollection rejects a row that belongs
        ''' to another table. Key and null rules are checked when the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcPromotionBuyAndFreePlanSchPromoDayRow(ByVal row As AcPromotionBuyAndFreePlanSchPromoDayRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills it in one step and adds it, so the unique key and non-null rules
        ''' apply at once; for example, a second row with an existing ID fails with a
        ''' ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcPromotionBuyAndFreePlanSchPromoDayRow(ByVal AcPromotionBuyAndFreePlanSchPromoDayID As String, ByVal AcPromotionBuyAndFreePlanID As String, ByVal AcPromotionBuyAndFreePlanSchPromoMID As String, ByVal IsPromoDay As String, ByVal PromoDayCode As String, ByVal PromoStartTime As Date, ByVal PromoEndTime As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As AcPromotionBuyAndFreePlanSchPromoDayRow
            Dim rowAcPromotionBuyAndFreePlanSchPromoDayRow As AcPromotionBuyAndFreePlanSchPromoDayRow = CType(Me.NewRow,AcPromotionBuyAndFreePlanSchPromoDayRow)
            ' The array order must match the order in which InitClass adds the columns, because
            ' ItemArray assigns values by position; swapping PromoStartTime and PromoEndTime here
            ' would store each value in the other column.
            Dim columnValuesArray() As Object = New Object() {AcPromotionBuyAndFreePlanSchPromoDayID, AcPromotionBuyAndFreePlanID, AcPromotionBuyAndFreePlanSchPromoMID, IsPromoDay, PromoDayCode, PromoStartTime, PromoEndTime, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Setting ItemArray checks each value against its column, so a 41-character plan ID or
            ' a two-character IsPromoDay value fails here, before the row is added.
            rowAcPromotionBuyAndFreePlanSchPromoDayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcPromotionBuyAndFreePlanSchPromoDayRow)
            Return rowAcPromotionBuyAndFreePlanSchPromoDayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcPromotionBuyAndFreePlanSchPromoDayID(ByVal AcPromotionBuyAndFreePlanSchPromoDayID As String) As AcPromotionBuyAndFreePlanSchPromoDayRow
            ' Searches the primary key that InitClass sets through the unique constraint. A
            ' matching ID returns that row, and an ID with no match returns Nothing.
            Return CType(Me.Rows.Find(New Object() {AcPromotionBuyAndFreePlanSchPromoDayID}),AcPromotionBuyAndFreePlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The clone gets its own DataColumn objects, so InitVars points the fields at them;
            ' otherwise the column properties would still return the source table's columns.
            Dim cln As AcPromotionBuyAndFreePlanSchPromoDayDataTable = CType(MyBase.Clone,AcPromotionBuyAndFreePlanSchPromoDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs a new table of the same kind, so clones
            ' come back as this typed class and the cast in Clone works.
            Return New AcPromotionBuyAndFreePlanSchPromoDayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcPromotionBuyAndFreePlanSchPromoDayID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoDayID")
            Me.columnAcPromotionBuyAndFreePlanID = MyBase.Columns("AcPromotionBuyAndFreePlanID")
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = MyBase.Columns("AcPromotionBuyAndFreePlanSchPromoMID")
            Me.columnIsPromoDay = MyBase.Columns("IsPromoDay")
            Me.columnPromoDayCode = MyBase.Columns("PromoDayCode")
            Me.columnPromoStartTime = MyBase.Columns("PromoStartTime")
            Me.columnPromoEndTime = MyBase.Columns("PromoEndTime")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcPromotionBuyAndFreePlanSchPromoDayID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoDayID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoDayID)
            Me.columnAcPromotionBuyAndFreePlanID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanID)
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID = New Global.System.Data.DataColumn("AcPromotionBuyAndFreePlanSchPromoMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPromotionBuyAndFreePlanSchPromoMID)
            Me.columnIsPromoDay = New Global.System.Data.DataColumn("IsPromoDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPromoDay)
            Me.columnPromoDayCode = New Global.System.Data.DataColumn("PromoDayCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoDayCode)
            Me.columnPromoStartTime = New Global.System.Data.DataColumn("PromoStartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoStartTime)
            Me.columnPromoEndTime = New Global.System.Data.DataColumn("PromoEndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromoEndTime)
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
            ' The final true makes this unique constraint the table's primary key, which lets the
            ' Find lookup work and rejects duplicate IDs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcPromotionBuyAndFreePlanSchPromoDay", New Global.System.Data.DataColumn() {Me.columnAcPromotionBuyAndFreePlanSchPromoDayID}, true))
            ' The ID cannot be null, must be unique and can be at most 40 characters.
            Me.columnAcPromotionBuyAndFreePlanSchPromoDayID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoDayID.Unique = true
            Me.columnAcPromotionBuyAndFreePlanSchPromoDayID.MaxLength = 40
            ' The plan and plan-schedule IDs are required and limited to 40 characters, the same
            ' length as the row ID.
            Me.columnAcPromotionBuyAndFreePlanID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanID.MaxLength = 40
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.AllowDBNull = false
            Me.columnAcPromotionBuyAndFreePlanSchPromoMID.MaxLength = 40
            ' IsPromoDay holds exactly one required character; PromoDayCode is required and holds
            ' at most 10.
            Me.columnIsPromoDay.AllowDBNull = false
            Me.columnIsPromoDay.MaxLength = 1
            Me.columnPromoDayCode.AllowDBNull = false
            Me.columnPromoDayCode.MaxLength = 10
            ' Both promotion times are required, while the create and edit dates have no
            ' AllowDBNull setting and accept null.
            Me.columnPromoStartTime.AllowDBNull = false
            Me.columnPromoEndTime.AllowDBNull = false
            ' CreateBy and EditBy are nullable and limited to 20 characters; Stamp is the only
            ' required integer column.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcPromotionBuyAndFreePlanSchPromoDayRow() As AcPromotionBuyAndFreePlanSchPromoDayRow
            ' The new row is detached: it has the table's columns and defaults but is not in Rows
            ' and is not checked against the key until it is added.
            Return CType(Me.NewRow,AcPromotionBuyAndFreePlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row in this table is created as the typed row
            ' class, and the casts in this class rely on that.
            Return New AcPromotionBuyAndFreePlanSchPromoDayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to use when it creates arrays of rows.
            Return GetType(AcPromotionBuyAndFreePlanSchPromoDayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so base DataTable listeners see the change before the
            ' typed event is raised.
            MyBase.OnRowChanged(e)
            ' The event arguments are created only when at least one handler is attached; e.Action
            ' carries the change type, such as Add or Change.
            If (Not (Me.AcPromotionBuyAndFreePlanSchPromoDayRowChangedEvent) Is Nothing) Then
                RaiseEvent AcPromotionBuyAndFreePlanSchPromoDayRowChanged(Me, New AcPromotionBuyAndFreePlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionBuyAndFreePlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Changing event is raised after the base handling and before the change is
            ' committed, with the same handler check as above.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcPromotionBuyAndFreePlanSchPromoDayRowChangingEvent) Is Nothing) Then
                RaiseEvent AcPromotionBuyAndFreePlanSchPromoDayRowChanging(Me, New AcPromotionBuyAndFreePlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionBuyAndFreePlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleted event is raised after the base handler; the row it carries is
            ' already marked Deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcPromotionBuyAndFreePlanSchPromoDayRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcPromotionBuyAndFreePlanSchPromoDayRowDeleted(Me, New AcPromotionBuyAndFreePlanSchPromoDayRowChangeEvent(CType(e.Row,AcPromotionBuyAndFreePlanSchPromoDayRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class

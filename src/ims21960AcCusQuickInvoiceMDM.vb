' A typed DataTable for quick-invoice master rows. It exposes each column as a DataColumn
' property, gives typed access to rows by index, adds rows either as ready-made rows or from a
' full list of forty values, finds a row by its AcCusQuickInvoiceMID key, and clones itself. Every
' column property returns a field that InitVars fills by looking the column up by name, so
' InitVars has to run against the table's current columns before those properties are useful.
' Clone runs InitVars again on the copy so that the copy's fields point at its own columns. Option
' Strict Off allows implicit narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Partial Public Class ims21960AcCusQuickInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusQuickInvoiceMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusQuickInvoiceMRow)
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor. The property returns the
        ''' cached field as it is and does no lookup of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                ' The field is Nothing until InitVars has run on a table that holds a column with
                ' this exact name.
                Return Me.columnDocumentItemTotalPriceWithoutGST
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column properties, this holds no state of its own. Reassigning the field
        ''' happens only in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                ' The column matches the tenth-from-last value that AddAcCusQuickInvoiceMRow
                ' passes as a Decimal.
                Return Me.columnDocumentItemGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemLocalGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                ' The value for this column comes from the DocumentItemLocalGSTAmount parameter of
                ' AddAcCusQuickInvoiceMRow, which is thirty-first in its values array.
                Return Me.columnDocumentItemLocalGSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                ' The field is bound in InitVars by the name DocumentLocalItemGrossTotal, so
                ' renaming the column without changing that lookup would make this property return
                ' Nothing.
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
                ' The table's columns do not tie this value to the WithGST and gross totals.
                ' AddAcCusQuickInvoiceMRow stores whatever the caller passes.
                Return Me.columnDocumentLocalItemGrossTotalWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemDiscountTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                ' The Local discount columns use the word Total, while the non-Local ones use
                ' DiscountAmount. Keep these names exactly as they are, because InitVars looks
                ' each one up by name.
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
                ' This is the last of the Decimal columns in the values order used by
                ' AddAcCusQuickInvoiceMRow and InitVars.
                Return Me.columnDocumentLocalItemTotalPriceWithoutGST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSLTColumn() As Global.System.Data.DataColumn
            Get
                ' AddAcCusQuickInvoiceMRow takes this flag as a String, not a Boolean, as it does
                ' IsEnableGST and IsCancel.
                Return Me.columnIsEnableSLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSVTColumn() As Global.System.Data.DataColumn
            Get
                ' IsEnableSVT is the fortieth and final value in the values array and the last
                ' field bound in InitVars.
                Return Me.columnIsEnableSVT
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that are still in the collection,
                ' because they stay there until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusQuickInvoiceMRow
            Get
                ' Rows(index) throws for an index outside 0 to Count-1. The CType cast assumes
                ' that every row in the table is an AcCusQuickInvoiceMRow.
                Return CType(Me.Rows(index),AcCusQuickInvoiceMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusQuickInvoiceMRow(ByVal row As AcCusQuickInvoiceMRow)
            ' Rows.Add throws if the row already belongs to this table or to another one. Unique
            ' or null constraints on the table are checked at this point.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusQuickInvoiceMRow( _
                    ByVal AcCusQuickInvoiceMID As String,  _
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
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String) As AcCusQuickInvoiceMRow
            ' NewRow gives a detached row that has this table's schema and its column defaults. It
            ' is cast to the typed row so that the same instance can be returned.
            Dim rowAcCusQuickInvoiceMRow As AcCusQuickInvoiceMRow = CType(Me.NewRow,AcCusQuickInvoiceMRow)
            ' ItemArray assigns values by position, so this order must follow the table's column
            ' order, which is the same sequence InitVars uses. For example, DocumentDate is
            ' element 1 and IsEnableSVT is element 39. If a column is moved, this list has to be
            ' reordered with it.
            Dim columnValuesArray() As Object = New Object() {AcCusQuickInvoiceMID, DocumentDate, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTotalPrice, DocumentLocalItemTotalPrice, DocumentLocalItemDiscountTotal, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCompanyID, AcCompanyName, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, DocumentLocalItemTotalPriceWithGST, DocumentLocalItemTotalPriceWithoutGST, IsEnableSLT, IsEnableSVT}
            ' If a value cannot be converted to its column's type, setting ItemArray throws here,
            ' before the row is added to the table.
            rowAcCusQuickInvoiceMRow.ItemArray = columnValuesArray
            ' Key and null constraints are enforced when the row is added. If the add fails, the
            ' row stays detached and the table is left unchanged.
            Me.Rows.Add(rowAcCusQuickInvoiceMRow)
            ' The returned row is the instance now in the table, in the Added state, so changes
            ' the caller makes to it show up in the table.
            Return rowAcCusQuickInvoiceMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusQuickInvoiceMID(ByVal AcCusQuickInvoiceMID As String) As AcCusQuickInvoiceMRow
            ' Rows.Find matches the primary-key values in key order, and the one-element array
            ' means the key is this single ID. It returns Nothing when no row matches, and it
            ' throws if the table has no primary key.
            Return CType(Me.Rows.Find(New Object() {AcCusQuickInvoiceMID}),AcCusQuickInvoiceMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema but not the data, and it builds the new table through
            ' CreateInstance, so the cast to this type holds.
            Dim cln As AcCusQuickInvoiceMDataTable = CType(MyBase.Clone,AcCusQuickInvoiceMDataTable)
            ' Without this call, the copy's column fields would not refer to the columns the copy
            ' actually holds, and its column properties would not be usable on it.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy call this to construct their result, which keeps copies
            ' typed as AcCusQuickInvoiceMDataTable rather than plain DataTable.
            Return New AcCusQuickInvoiceMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, and a name not found in Columns gives Nothing.
            ' Because position plays no part, these lines can run in any order, but they follow
            ' the order of the values array in AddAcCusQuickInvoiceMRow.
            Me.columnAcCusQuickInvoiceMID = MyBase.Columns("AcCusQuickInvoiceMID")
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
            ' IsCancel is bound as an ordinary column. Nothing in this table filters out rows by
            ' it, so Count, Item and Find include cancelled rows too.
            Me.columnIsCancel = MyBase.Columns("IsCancel")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            ' Stamp is the only column that AddAcCusQuickInvoiceMRow fills from an Integer
            ' parameter.
            Me.columnStamp = MyBase.Columns("Stamp")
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
            ' The two flag columns are bound last, which matches their final positions in the
            ' values array.
            Me.columnIsEnableSLT = MyBase.Columns("IsEnableSLT")
            Me.columnIsEnableSVT = MyBase.Columns("IsEnableSVT")
        End Sub
        
    End Class
    
End Class

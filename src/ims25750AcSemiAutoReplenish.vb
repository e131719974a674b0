' Holds supplier purchase-order header rows as one strongly typed table inside a DataSet, with
' typed access to its columns and rows. The table's Rows collection is the shared state behind the
' counting, indexing, adding and lookup members. A row can come in two ways: built with NewRow,
' filled, and passed to the one-argument Add, or created by the many-argument Add, which fills
' every column by position in one step. Rows are then found by their AcSupPurchaseOrderMID key.
' Clone copies the schema only and binds the copy's own column fields before handing it back.
' Option Strict Off allows implicit narrowing conversions and late binding in this class, and
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Partial Public Class ims25750AcSemiAutoReplenish
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupPurchaseOrderMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupPurchaseOrderMRow)
        
        ''' <summary>
        ''' Each Column property hands back the DataColumn held in a field of this table instance,
        ''' so it always refers to this table's own columns and never to those of a clone. It can be
        ''' used to index a row (row(table.AccountNoTradeColumn)) or to build sort and filter
        ''' expressions without spelling out the name. DebuggerNonUserCode makes the debugger step
        ''' over these getters when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeColumn() As Global.System.Data.DataColumn
            Get
                ' Nothing is looked up here: the getter returns whatever the field holds at the
                ' moment. On a cloned table these fields are usable only after InitVars has run,
                ' and Clone below calls it for that reason.
                Return Me.columnAccountNoTrade
            End Get
        End Property
        
        ''' <summary>
        ''' The trade, discount and tax account numbers and descriptions are six separate String
        ''' values in the Add overload. None of them is tied to another by the code shown, so
        ''' keeping a number consistent with its description is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescDiscount
            End Get
        End Property
        
        ''' <summary>
        ''' Job and department come as an ID and a description, each passed as a String. The table
        ''' stores both exactly as given and does not look up either one from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobID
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
        Public ReadOnly Property AcAccountJobDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPurchaseGroupMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPurchaseGroupMID
            End Get
        End Property
        
        ''' <summary>
        ''' IsConsignmentINStockOnly, IsEnableSLT, IsEnableSVT and the other Is… values are String
        ''' parameters in the Add overload, not Boolean. Code that tests them must compare against
        ''' the stored text, and under Option Strict Off an implicit conversion to Boolean can throw
        ''' at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsConsignmentINStockOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsConsignmentINStockOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSTExemptionCertNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSTExemptionCertNumber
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
        
        ''' <summary>
        ''' Both allowance flags reach the table as Strings. The credit figures that go with them,
        ''' LocalCreditLimit and LocalBalanceAmount, are Decimal. Nothing in this table compares a
        ''' balance with its limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowExceedCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowExceedCreditLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsAllowExceedCreditTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAllowExceedCreditTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalCreditLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalBalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalBalanceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LongestOutstandingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongestOutstandingDate
            End Get
        End Property
        
        ''' <summary>
        ''' The property and its parameter are spelled LongestOustandingDays, and any code that
        ''' refers to them must use that exact spelling. The value is an Integer in the Add
        ''' overload, while LongestOutstandingDate is a Date, and the two are stored independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LongestOustandingDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongestOustandingDays
            End Get
        End Property
        
        ''' <summary>
        ''' IsExceedCreditTerm and IsExceedCreditLimit are plain String values supplied by the
        ''' caller. This table does not work them out from TermDays, the balance or the limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsExceedCreditTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsExceedCreditTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsExceedCreditLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsExceedCreditLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TermDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermDays
            End Get
        End Property
        
        ''' <summary>
        ''' The approval fields include both ApprovalDate and ApprovalDateTime as separate Date
        ''' values. The Add overload takes each one on its own, so a caller that wants them to agree
        ''' must pass matching values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalAcUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalAcUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalAcUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalAcUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalRemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalRemark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApprovalDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupApprovalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupApprovalID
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
        Public ReadOnly Property DocumentImportFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentImportFileName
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsOutstandingGoodsReceiveRecordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOutstandingGoodsReceiveRecord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseOrderExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseOrderExpiryDate
            End Get
        End Property
        
        ''' <summary>
        ''' The cost, sell and gross-profit amount and percent are all Decimal values stored as
        ''' given. For example, passing cost 80 and sell 100 does not fill the profit columns with
        ''' 20 or 25; whatever profit values the caller passes are kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceWithoutGST_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPriceWithoutGST_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceWithoutGST_SellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPriceWithoutGST_Sell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentGrossProfitAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentGrossProfitAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentGrossProfitPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentGrossProfitPercent
            End Get
        End Property
        
        ''' <summary>
        ''' Count reads Rows.Count directly, so it includes every row still in the collection,
        ''' whatever its row state. Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count changes as rows are added or removed, so a loop that removes rows
                ' should not cache it as its upper bound.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The default indexer lets callers write table(0) and get a typed row back instead of a
        ''' plain DataRow. An index outside 0 to Count − 1 throws from the Rows collection, and no
        ''' Nothing is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSupPurchaseOrderMRow
            Get
                ' The cast always succeeds because every row in this table is created by its
                ' NewRow and is therefore of the typed row class.
                Return CType(Me.Rows(index),AcSupPurchaseOrderMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This Add takes a row that the caller has already built, normally from this table's
        ''' NewRow and then filled. It must not already belong to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcSupPurchaseOrderMRow(ByVal row As AcSupPurchaseOrderMRow)
            ' Rows.Add checks constraints such as the primary key before the row joins the
            ' collection. If a row with the same key already exists, the call throws and the row
            ' stays detached.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call, then returns it so the caller can keep
        ''' working with it. Because Decimal, Date and Integer parameters are value types, this
        ''' overload cannot leave those columns null. Passing Nothing for a Date stores
        ''' Date.MinValue, and for a Decimal it stores 0. For a null in those columns, use NewRow
        ''' and the one-argument Add instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcSupPurchaseOrderMRow( _
                    ByVal AcSupPurchaseOrderMID As String,  _
                    ByVal AcSupplierID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DeliveryDate As Date,  _
                    ByVal AcTermID As String,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTaxTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal DocumentLocalItemTaxTotal As Decimal,  _
                    ByVal DocumentLocalItemTotalPrice As Decimal,  _
                    ByVal DocumentLocalDiscountAmount As Decimal,  _
                    ByVal DocumentLocalNetAmount As Decimal,  _
                    ByVal DocumentLocalCentBalance As Decimal,  _
                    ByVal DocumentLocalFinalAmount As Decimal,  _
                    ByVal RefDocumentNo As String,  _
                    ByVal DocumentRemark As String,  _
                    ByVal ExtraRemark1 As String,  _
                    ByVal ExtraRemark2 As String,  _
                    ByVal ExtraRemark3 As String,  _
                    ByVal ExtraRemark4 As String,  _
                    ByVal DocumentNote As String,  _
                    ByVal IsCancel As String,  _
                    ByVal ShipToShipVia As String,  _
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
                    ByVal ImportDeclarationNumber As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcSupplierName As String,  _
                    ByVal AcTermDesc As String,  _
                    ByVal AcLocationDesc As String,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcCompanyName As String,  _
                    ByVal IsOutstanding As String,  _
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
                    ByVal AccountNoTrade As String,  _
                    ByVal AccountNoDiscount As String,  _
                    ByVal AccountNoTax As String,  _
                    ByVal AccountDescTrade As String,  _
                    ByVal AccountDescTax As String,  _
                    ByVal AccountDescDiscount As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal AcPurchaseGroupMID As String,  _
                    ByVal IsConsignmentINStockOnly As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsAllowExceedCreditLimit As String,  _
                    ByVal IsAllowExceedCreditTerm As String,  _
                    ByVal LocalCreditLimit As Decimal,  _
                    ByVal LocalBalanceAmount As Decimal,  _
                    ByVal LongestOutstandingDate As Date,  _
                    ByVal LongestOustandingDays As Integer,  _
                    ByVal IsExceedCreditTerm As String,  _
                    ByVal IsExceedCreditLimit As String,  _
                    ByVal TermDays As Integer,  _
                    ByVal ApprovalStatus As String,  _
                    ByVal ApprovalAcUserID As String,  _
                    ByVal ApprovalAcUserName As String,  _
                    ByVal ApprovalRemark As String,  _
                    ByVal ApprovalDate As Date,  _
                    ByVal ApprovalDateTime As Date,  _
                    ByVal AcSupApprovalID As String,  _
                    ByVal AcShippingMethodID As String,  _
                    ByVal AcShippingMethodDesc As String,  _
                    ByVal DocumentImportFileName As String,  _
                    ByVal AcStockDepartmentID As String,  _
                    ByVal IsOutstandingGoodsReceiveRecord As String,  _
                    ByVal PurchaseOrderExpiryDate As Date,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Cost As Decimal,  _
                    ByVal DocumentItemTotalPriceWithoutGST_Sell As Decimal,  _
                    ByVal DocumentGrossProfitAmount As Decimal,  _
                    ByVal DocumentGrossProfitPercent As Decimal) As AcSupPurchaseOrderMRow
            ' NewRow gives a detached row that already carries the table's schema and default
            ' values. It is not yet in Rows, so a failure while filling it leaves the table
            ' unchanged.
            Dim rowAcSupPurchaseOrderMRow As AcSupPurchaseOrderMRow = CType(Me.NewRow,AcSupPurchaseOrderMRow)
            ' The array holds 109 values in exactly the parameter order. AcSupPurchaseOrderMID is
            ' at index 0, AccountNoTrade at index 68 and DocumentGrossProfitPercent at index 108.
            ' Adding or moving a parameter without the matching column change would shift every
            ' later value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {AcSupPurchaseOrderMID, AcSupplierID, AcLocationID, DocumentDate, DeliveryDate, AcTermID, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTaxTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTaxTotal, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, ShipToShipVia, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, ImportDeclarationNumber, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcSupplierName, AcTermDesc, AcLocationDesc, AcCompanyID, AcCompanyName, IsOutstanding, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoDiscount, AccountNoTax, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, AcPurchaseGroupMID, IsConsignmentINStockOnly, SSTExemptionCertNumber, IsEnableSLT, IsEnableSVT, IsAllowExceedCreditLimit, IsAllowExceedCreditTerm, LocalCreditLimit, LocalBalanceAmount, LongestOutstandingDate, LongestOustandingDays, IsExceedCreditTerm, IsExceedCreditLimit, TermDays, ApprovalStatus, ApprovalAcUserID, ApprovalAcUserName, ApprovalRemark, ApprovalDate, ApprovalDateTime, AcSupApprovalID, AcShippingMethodID, AcShippingMethodDesc, DocumentImportFileName, AcStockDepartmentID, IsOutstandingGoodsReceiveRecord, PurchaseOrderExpiryDate, DocumentItemTotalPriceWithoutGST_Cost, DocumentItemTotalPriceWithoutGST_Sell, DocumentGrossProfitAmount, DocumentGrossProfitPercent}
            ' ItemArray assigns the values by column position and converts each one to its
            ' column's type. If the array has more entries than the table has columns, or a value
            ' cannot be converted, it throws.
            rowAcSupPurchaseOrderMRow.ItemArray = columnValuesArray
            ' The row joins the table only at this point, and the primary key and other
            ' constraints are checked now. A duplicate AcSupPurchaseOrderMID throws here, and
            ' nothing is returned.
            Me.Rows.Add(rowAcSupPurchaseOrderMRow)
            ' The returned row is the same object that now sits in Rows, so changes made to it
            ' show up in the table.
            Return rowAcSupPurchaseOrderMRow
        End Function
        
        ''' <summary>
        ''' Looks a header row up by its AcSupPurchaseOrderMID and returns Nothing when no row has
        ''' that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcSupPurchaseOrderMID(ByVal AcSupPurchaseOrderMID As String) As AcSupPurchaseOrderMRow
            ' Rows.Find works only when the table has a primary key, and it throws if none is set.
            ' The key is wrapped in a one-element array, so it matches only a single-column key.
            ' Casting Nothing to the row type is allowed, which is how a miss comes back as
            ' Nothing.
            Return CType(Me.Rows.Find(New Object() {AcSupPurchaseOrderMID}),AcSupPurchaseOrderMRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure and constraints but no rows, and returns the copy typed as
        ''' this table so its typed members work.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds a new instance of this same table type with a copy of the
            ' schema, so the cast to AcSupPurchaseOrderMDataTable holds.
            Dim cln As AcSupPurchaseOrderMDataTable = CType(MyBase.Clone,AcSupPurchaseOrderMDataTable)
            ' InitVars binds the clone's column fields to its own DataColumn objects. Without this
            ' call the copy's Column properties would not refer to the copy's columns.
            cln.InitVars
            ' The caller receives the clone as a plain DataTable and must cast it back to use the
            ' typed members.
            Return cln
        End Function
        
    End Class
    
End Class

' Holds the quotation-header table of a typed DataSet: one record per quotation, with its
' customer, totals, tax, account, shipping and audit fields. Records are made in one of two ways.
' The long AddAcCusQuotationMRow overload takes every field, fills a new row by position and
' appends it. The short overload appends a row the caller has already built from NewRow.
' FindByAcCusQuotationMID fetches a row by its key, and the Item indexer and Count read rows by
' position. Clone and CreateInstance work together so that copies of the table keep this typed
' class. All of these share the table's Rows collection and the stored column fields the
' properties return.
Partial Public Class ims21230AcCusQuotationMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusQuotationMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCusQuotationMRow)
        
        ''' <summary>
        ''' Gives callers the column object, so row(column) avoids a lookup by name string. The long
        ''' Add overload fills it from its AcSalesmanName argument beside AcSalesmanID and never
        ''' checks that the two agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSalesmanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSalesmanName
            End Get
        End Property
        
        ''' <summary>
        ''' The description is stored exactly as passed next to AcLocationID. This table never looks
        ''' it up or refreshes it from the ID, so a caller changing the location must set both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcLocationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcLocationDesc
            End Get
        End Property
        
        ''' <summary>
        ''' The long Add overload passes this String through ItemArray, where a Nothing argument
        ''' leaves the column at its default instead of writing a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' Kept separately from AcCompanyID. Nothing here derives the name from the ID, so the two
        ''' can disagree if only one is changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyName
            End Get
        End Property
        
        ''' <summary>
        ''' The Add overload takes this flag as a String, not a Boolean, so filters and comparisons
        ''' on it must match whatever string values callers store.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsOutstandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOutstanding
            End Get
        End Property
        
        ''' <summary>
        ''' A String switch that this table never reads. The GST amount columns are set from their
        ''' own arguments whatever it holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableGST
            End Get
        End Property
        
        ''' <summary>
        ''' Paired with DocumentItemGrossTotalWithoutGST. Both arrive as separate Decimal arguments,
        ''' and nothing here checks that they add up to DocumentItemGrossTotal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGrossTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGrossTotalWithGST
            End Get
        End Property
        
        ''' <summary>
        ''' A split of gross 100 into 60 with GST and 40 without stays consistent only if the caller
        ''' passes those exact numbers, since no code here adds them up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGrossTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGrossTotalWithoutGST
            End Get
        End Property
        
        ''' <summary>
        ''' A Decimal parameter of the Add overload cannot be Nothing, so this column always
        ''' receives an explicit value, even when that value is zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemDiscountAmountWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemDiscountAmountWithGST
            End Get
        End Property
        
        ''' <summary>
        ''' Both discount columns are written by position through ItemArray. Swapping their entries
        ''' in the value array would silently store each in the other's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemDiscountAmountWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemDiscountAmountWithoutGST
            End Get
        End Property
        
        ''' <summary>
        ''' Always written by the long Add overload, because its Decimal argument is a value type.
        ''' It is therefore never left at the column default by that path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPriceWithGST
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of the WithGST total price. Neither is recomputed here from gross minus
        ''' discount; both are kept as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemTotalPriceWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemTotalPriceWithoutGST
            End Get
        End Property
        
        ''' <summary>
        ''' Document-currency GST amount, stored as supplied. This table applies no rate and no
        ''' rounding to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemGSTAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Not derived from DocumentItemGSTAmount and CurrencyRate. The caller converts, for
        ''' example 7.00 at rate 4.2 gives 29.40, and passes the result in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentItemLocalGSTAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentItemLocalGSTAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Like every Local column here, this is supplied directly and is not computed from the
        ''' document-currency gross total.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemGrossTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemGrossTotal
            End Get
        End Property
        
        ''' <summary>
        ''' Local counterpart of DocumentItemGrossTotalWithGST. The Local group's order in the value
        ''' array must stay aligned with the table's column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemGrossTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemGrossTotalWithGST
            End Get
        End Property
        
        ''' <summary>
        ''' Comes in as a Decimal, so a zero here means the caller passed zero, not that the value
        ''' was missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemGrossTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemGrossTotalWithoutGST
            End Get
        End Property
        
        ''' <summary>
        ''' Stored as given beside DocumentItemDiscountAmountWithGST. No currency conversion links
        ''' the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemDiscountTotalWithGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemDiscountTotalWithGST
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the Local Decimal group in the Add overload's array. The account-number Strings
        ''' follow directly after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocumentLocalItemDiscountTotalWithoutGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentLocalItemDiscountTotalWithoutGST
            End Get
        End Property
        
        ''' <summary>
        ''' Account number taken as a String. A Nothing argument leaves the column default, and no
        ''' check against other tables happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTrade
            End Get
        End Property
        
        ''' <summary>
        ''' In the Add overload the number arguments come in Trade, Discount, Tax order, unlike the
        ''' description arguments that follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoDiscount
            End Get
        End Property
        
        ''' <summary>
        ''' Third of the account numbers. Its matching description, AccountDescTax, comes second
        ''' among the descriptions, not third.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountNoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountNoTax
            End Get
        End Property
        
        ''' <summary>
        ''' The description arguments come in Trade, Tax, Discount order, while the numbers come in
        ''' Trade, Discount, Tax. Take care when passing them positionally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTrade
            End Get
        End Property
        
        ''' <summary>
        ''' Stored independently of AccountNoTax. This table never looks the description up from the
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescTax
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the account descriptions in the value array. The country columns follow it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccountDescDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountDescDiscount
            End Get
        End Property
        
        ''' <summary>
        ''' Stored as the String given. AcCountryName is a separate argument and is not derived from
        ''' this ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' Kept alongside AcCountryID without any cross-check, so updating one does not update the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCountryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCountryName
            End Get
        End Property
        
        ''' <summary>
        ''' The Add overload orders these as job ID, department ID, job description, department
        ''' description. Both IDs come before either description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobID
            End Get
        End Property
        
        ''' <summary>
        ''' Second of the four job and department arguments. It is stored separately from
        ''' AcAccountDepartmentDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentID
            End Get
        End Property
        
        ''' <summary>
        ''' The job description is written by position after both IDs, so shifting the array would
        ''' misplace it against AcAccountJobID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountJobDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountJobDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Last of the job and department group. Nothing here keeps it in step with
        ''' AcAccountDepartmentID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcAccountDepartmentDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcAccountDepartmentDesc
            End Get
        End Property
        
        ''' <summary>
        ''' A String flag that this table never acts on. No rounding is done here, and
        ''' DocumentCentBalance and DocumentLocalCentBalance are passed in as values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsRoundCentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRoundCent
            End Get
        End Property
        
        ''' <summary>
        ''' Free String stored as given. A Nothing argument leaves the column at its default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExportDeclarationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExportDeclarationNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Another String switch. Like IsEnableGST, it changes no amount in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSLT
            End Get
        End Property
        
        ''' <summary>
        ''' Stored as passed. No column here is computed from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsEnableSVTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsEnableSVT
            End Get
        End Property
        
        ''' <summary>
        ''' Certificate number stored as a plain String without any format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSTExemptionCertNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSTExemptionCertNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Stored with AcShippingMethodDesc as two independent arguments. Neither is looked up from
        ''' the other here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcShippingMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShippingMethodID
            End Get
        End Property
        
        ''' <summary>
        ''' Last entry of the long Add overload's value array. A new column added after it must also
        ''' be appended there, in the same position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcShippingMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcShippingMethodDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows in the Deleted state that have not yet been
        ''' accepted. Browsable(False) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at that position. An index below 0, or at or above Count, throws, and
        ''' Deleted rows are still returned, so reading their fields fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCusQuotationMRow
            Get
                Return CType(Me.Rows(index),AcCusQuotationMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row the caller built, usually from NewRow on this table. Passing Nothing, a
        ''' row already in a table, or a row that breaks a constraint such as the key makes Rows.Add
        ''' throw, and nothing is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCusQuotationMRow(ByVal row As AcCusQuotationMRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call, and returns it so the caller can make
        ''' further edits. Every Date, Decimal and Integer column is always given a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCusQuotationMRow( _
                    ByVal AcCusQuotationMID As String,  _
                    ByVal AcCustomerID As String,  _
                    ByVal AcLocationID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal DeliveryDate As Date,  _
                    ByVal AcTermID As String,  _
                    ByVal AcSalesmanID As String,  _
                    ByVal DocumentItemGrossTotal As Decimal,  _
                    ByVal DocumentItemDiscountTotal As Decimal,  _
                    ByVal DocumentItemTotalPrice As Decimal,  _
                    ByVal DocumentDiscountType As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentNetAmount As Decimal,  _
                    ByVal DocumentCentBalance As Decimal,  _
                    ByVal DocumentFinalAmount As Decimal,  _
                    ByVal AcCurrencyID As String,  _
                    ByVal CurrencyRate As Decimal,  _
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
                    ByVal DocumentValidityTerm As String,  _
                    ByVal DocumentDeliveryTerm As String,  _
                    ByVal DocumentYourReference As String,  _
                    ByVal DocumentCC As String,  _
                    ByVal DocumentPaymentTerm As String,  _
                    ByVal ShipToRemark As String,  _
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
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal AcCustomerName As String,  _
                    ByVal AcTermDesc As String,  _
                    ByVal AcSalesmanName As String,  _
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
                    ByVal AcCountryID As String,  _
                    ByVal AcCountryName As String,  _
                    ByVal AcAccountJobID As String,  _
                    ByVal AcAccountDepartmentID As String,  _
                    ByVal AcAccountJobDesc As String,  _
                    ByVal AcAccountDepartmentDesc As String,  _
                    ByVal IsRoundCent As String,  _
                    ByVal ExportDeclarationNumber As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal SSTExemptionCertNumber As String,  _
                    ByVal AcShippingMethodID As String,  _
                    ByVal AcShippingMethodDesc As String) As AcCusQuotationMRow
            ' NewRow gives a detached row of this table's type, holding the column defaults. It is
            ' not part of Rows until the Add below.
            Dim rowAcCusQuotationMRow As AcCusQuotationMRow = CType(Me.NewRow,AcCusQuotationMRow)
            ' Values are matched to columns purely by position, from AcCusQuotationMID first to
            ' AcShippingMethodDesc last. Adding, removing or reordering a column needs the same
            ' change here and in the parameter list. A String passed as Nothing leaves that column
            ' at its default.
            Dim columnValuesArray() As Object = New Object() {AcCusQuotationMID, AcCustomerID, AcLocationID, DocumentDate, DeliveryDate, AcTermID, AcSalesmanID, DocumentItemGrossTotal, DocumentItemDiscountTotal, DocumentItemTotalPrice, DocumentDiscountType, DocumentDiscountAmount, DocumentNetAmount, DocumentCentBalance, DocumentFinalAmount, AcCurrencyID, CurrencyRate, DocumentLocalItemTotalPrice, DocumentLocalDiscountAmount, DocumentLocalNetAmount, DocumentLocalCentBalance, DocumentLocalFinalAmount, RefDocumentNo, DocumentRemark, ExtraRemark1, ExtraRemark2, ExtraRemark3, ExtraRemark4, DocumentNote, IsCancel, DocumentValidityTerm, DocumentDeliveryTerm, DocumentYourReference, DocumentCC, DocumentPaymentTerm, ShipToRemark, ShipToShipVia, ShipToAddress1, ShipToAddress2, ShipToAddress3, ShipToAddress4, ShipToPhone1, ShipToPhone2, ShipToFax, ShipToContact1, ShipToContact2, ShipToAttention, CreateBy, CreateDate, EditBy, EditDate, Stamp, AcCustomerName, AcTermDesc, AcSalesmanName, AcLocationDesc, AcCompanyID, AcCompanyName, IsOutstanding, IsEnableGST, DocumentItemGrossTotalWithGST, DocumentItemGrossTotalWithoutGST, DocumentItemDiscountAmountWithGST, DocumentItemDiscountAmountWithoutGST, DocumentItemTotalPriceWithGST, DocumentItemTotalPriceWithoutGST, DocumentItemGSTAmount, DocumentItemLocalGSTAmount, DocumentLocalItemGrossTotal, DocumentLocalItemGrossTotalWithGST, DocumentLocalItemGrossTotalWithoutGST, DocumentLocalItemDiscountTotalWithGST, DocumentLocalItemDiscountTotalWithoutGST, AccountNoTrade, AccountNoDiscount, AccountNoTax, AccountDescTrade, AccountDescTax, AccountDescDiscount, AcCountryID, AcCountryName, AcAccountJobID, AcAccountDepartmentID, AcAccountJobDesc, AcAccountDepartmentDesc, IsRoundCent, ExportDeclarationNumber, IsEnableSLT, IsEnableSVT, SSTExemptionCertNumber, AcShippingMethodID, AcShippingMethodDesc}
            ' Assigning ItemArray converts each value to its column's type. It throws if a value
            ' cannot be converted or if the array holds more entries than the table has columns.
            rowAcCusQuotationMRow.ItemArray = columnValuesArray
            ' Adding runs the constraint checks, so a repeated key value throws here. The filled
            ' row then stays detached and is never returned.
            Me.Rows.Add(rowAcCusQuotationMRow)
            Return rowAcCusQuotationMRow
        End Function
        
        ''' <summary>
        ''' Rows.Find looks the one-element array up on the table's primary key. It returns Nothing
        ''' when no row matches and throws if the table has no primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCusQuotationMID(ByVal AcCusQuotationMID As String) As AcCusQuotationMRow
            Return CType(Me.Rows.Find(New Object() {AcCusQuotationMID}),AcCusQuotationMRow)
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema and constraints but no rows. InitVars is then run on the
        ''' copy before it is returned, so the copy's typed members point at the copy and not at
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcCusQuotationMDataTable = CType(MyBase.Clone,AcCusQuotationMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a blank table of the same kind, as in Clone.
        ''' That is why the cast in Clone gets an AcCusQuotationMDataTable and succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcCusQuotationMDataTable()
        End Function
        
    End Class
    
End Class

' Holds quotation data in a typed DataSet with two tables: a header table and a line table. The
' header rows carry customer, location, term, salesman, currency, totals in document and local
' currency, and ship-to text. The line rows carry selection and quantity columns plus a header ID.
' The header table's InitClass adds its columns in a fixed order, then a primary key on the header
' ID, then the null and length rules that adding or editing rows must meet. Its row-change
' overrides run the base DataTable handling first and then raise a typed event only when a handler
' is attached. GetTypedTableSchema describes the table to XML serialization and adds this
' DataSet's schema to a shared schema set unless an equal copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class ims30920PopAcCusQuotationMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_popAcCusQuotationMDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcCusQuotationMRow)
        
        ''' <summary>
        ''' Builds the header schema in three stages: columns, then the key constraint, then
        ''' per-column rules. The constraint must come after the columns because it refers to
        ''' columnAcCusQuotationMID, which has to exist in the column collection when the constraint
        ''' is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinal positions. Code that
            ' reads row values by index depends on that order.
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Selected is added first, so its ordinal is 0. Counting the additions below gives 54
            ' columns, ordinals 0 to 53, ending with AcCompanyName at 53.
            MyBase.Columns.Add(Me.columnSelected)
            ' At ordinal 1. MappingType.Element, used on every column here, writes each value as a
            ' child XML element of the row rather than as an attribute.
            Me.columnAcCusQuotationMID = New Global.System.Data.DataColumn("AcCusQuotationMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusQuotationMID)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnAcLocationID = New Global.System.Data.DataColumn("AcLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            ' DocumentDate is ordinal 4 and DeliveryDate is ordinal 5. VB's Date is
            ' System.DateTime, so both hold a full date and time value.
            Me.columnDocumentDate = New Global.System.Data.DataColumn("DocumentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnDeliveryDate = New Global.System.Data.DataColumn("DeliveryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryDate)
            Me.columnAcTermID = New Global.System.Data.DataColumn("AcTermID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnAcSalesmanID = New Global.System.Data.DataColumn("AcSalesmanID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanID)
            ' Money columns are Decimal, so amounts are stored exactly rather than with binary
            ' floating-point rounding.
            Me.columnDocumentItemGrossTotal = New Global.System.Data.DataColumn("DocumentItemGrossTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Gross total is ordinal 8, discount total 9 and item total price 10.
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotal)
            Me.columnDocumentItemDiscountTotal = New Global.System.Data.DataColumn("DocumentItemDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountTotal)
            Me.columnDocumentItemTotalPrice = New Global.System.Data.DataColumn("DocumentItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPrice)
            ' This string column sits between the Decimal totals at ordinal 11, so index-based
            ' readers must not expect a number there.
            Me.columnDocumentDiscountType = New Global.System.Data.DataColumn("DocumentDiscountType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountType)
            Me.columnDocumentDiscountAmount = New Global.System.Data.DataColumn("DocumentDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountAmount)
            Me.columnDocumentNetAmount = New Global.System.Data.DataColumn("DocumentNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNetAmount)
            ' Net amount, cent balance and final amount are separate stored values. No column in
            ' this table has an Expression, so the table never computes one total from another,
            ' and callers must keep them consistent.
            Me.columnDocumentCentBalance = New Global.System.Data.DataColumn("DocumentCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCentBalance)
            Me.columnDocumentFinalAmount = New Global.System.Data.DataColumn("DocumentFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentFinalAmount)
            Me.columnAcCurrencyID = New Global.System.Data.DataColumn("AcCurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            ' The rate is stored at ordinal 17, and the local-currency amounts after it are stored
            ' too rather than derived from it. Changing the rate leaves the local amounts
            ' unchanged.
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnDocumentLocalItemTotalPrice = New Global.System.Data.DataColumn("DocumentLocalItemTotalPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTotalPrice)
            Me.columnDocumentLocalDiscountAmount = New Global.System.Data.DataColumn("DocumentLocalDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalDiscountAmount)
            Me.columnDocumentLocalNetAmount = New Global.System.Data.DataColumn("DocumentLocalNetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalNetAmount)
            Me.columnDocumentLocalCentBalance = New Global.System.Data.DataColumn("DocumentLocalCentBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalCentBalance)
            Me.columnDocumentLocalFinalAmount = New Global.System.Data.DataColumn("DocumentLocalFinalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalFinalAmount)
            ' RefDocumentNo at ordinal 23 starts the optional reference and remark text. It runs
            ' through DocumentNote at 29, with IsCancel at 30 as the one required column in that
            ' stretch.
            Me.columnRefDocumentNo = New Global.System.Data.DataColumn("RefDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New Global.System.Data.DataColumn("DocumentRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New Global.System.Data.DataColumn("ExtraRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New Global.System.Data.DataColumn("ExtraRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New Global.System.Data.DataColumn("ExtraRemark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New Global.System.Data.DataColumn("ExtraRemark4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New Global.System.Data.DataColumn("DocumentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            ' IsCancel is a String column, not Boolean, so it holds a one-character value rather
            ' than True or False.
            Me.columnIsCancel = New Global.System.Data.DataColumn("IsCancel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCancel)
            Me.columnDocumentValidityTerm = New Global.System.Data.DataColumn("DocumentValidityTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentValidityTerm)
            Me.columnDocumentDeliveryTerm = New Global.System.Data.DataColumn("DocumentDeliveryTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDeliveryTerm)
            Me.columnDocumentYourReference = New Global.System.Data.DataColumn("DocumentYourReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentYourReference)
            Me.columnDocumentCC = New Global.System.Data.DataColumn("DocumentCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCC)
            Me.columnDocumentPaymentTerm = New Global.System.Data.DataColumn("DocumentPaymentTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentPaymentTerm)
            Me.columnShipToRemark = New Global.System.Data.DataColumn("ShipToRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToRemark)
            Me.columnShipToShipVia = New Global.System.Data.DataColumn("ShipToShipVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToShipVia)
            ' The four address lines, ordinals 38 to 41, are separate columns and are never
            ' combined by the table.
            Me.columnShipToAddress1 = New Global.System.Data.DataColumn("ShipToAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress1)
            Me.columnShipToAddress2 = New Global.System.Data.DataColumn("ShipToAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress2)
            Me.columnShipToAddress3 = New Global.System.Data.DataColumn("ShipToAddress3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress3)
            Me.columnShipToAddress4 = New Global.System.Data.DataColumn("ShipToAddress4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress4)
            Me.columnShipToPhone1 = New Global.System.Data.DataColumn("ShipToPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone1)
            Me.columnShipToPhone2 = New Global.System.Data.DataColumn("ShipToPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone2)
            Me.columnShipToFax = New Global.System.Data.DataColumn("ShipToFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToFax)
            Me.columnShipToContact1 = New Global.System.Data.DataColumn("ShipToContact1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToContact1)
            Me.columnShipToContact2 = New Global.System.Data.DataColumn("ShipToContact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToContact2)
            Me.columnShipToAttention = New Global.System.Data.DataColumn("ShipToAttention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAttention)
            ' The name and description columns, ordinals 48 to 53, sit after all the ID columns
            ' they accompany. They are plain stored text and have no link to the ID columns.
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnAcTermDesc = New Global.System.Data.DataColumn("AcTermDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnAcSalesmanName = New Global.System.Data.DataColumn("AcSalesmanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSalesmanName)
            Me.columnAcLocationDesc = New Global.System.Data.DataColumn("AcLocationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New Global.System.Data.DataColumn("AcCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            ' AcCusQuotationMID is the primary key, as the final True argument shows. Adding a row
            ' whose ID equals an existing row's ID throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_Acvw_popAcCusQuotationM", New Global.System.Data.DataColumn() {Me.columnAcCusQuotationMID}, true))
            ' Every column set to AllowDBNull = false must hold a value before the row is added.
            ' No default value is given here, so Rows.Add throws NoNullAllowedException for a row
            ' that leaves one of them empty.
            Me.columnSelected.AllowDBNull = false
            ' Selected and IsCancel hold one character. MaxLength is checked when a string is
            ' assigned, and a longer string throws ArgumentException.
            Me.columnSelected.MaxLength = 1
            ' The primary key added above already makes this column non-null and unique, so each
            ' row can be found by this ID, for example with Rows.Find.
            Me.columnAcCusQuotationMID.AllowDBNull = false
            Me.columnAcCusQuotationMID.Unique = true
            Me.columnAcCusQuotationMID.MaxLength = 20
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.MaxLength = 20
            ' The Date and Decimal columns are given no MaxLength, because that limit applies only
            ' to string columns.
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDeliveryDate.AllowDBNull = false
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.MaxLength = 20
            Me.columnAcSalesmanID.AllowDBNull = false
            Me.columnAcSalesmanID.MaxLength = 20
            ' All three item totals are required, so a new row must receive a value for each even
            ' when it is zero.
            Me.columnDocumentItemGrossTotal.AllowDBNull = false
            Me.columnDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentItemTotalPrice.AllowDBNull = false
            ' DocumentDiscountType is the only discount field that may be null. The discount
            ' amounts themselves stay required.
            Me.columnDocumentDiscountType.MaxLength = 20
            Me.columnDocumentDiscountAmount.AllowDBNull = false
            Me.columnDocumentNetAmount.AllowDBNull = false
            Me.columnDocumentCentBalance.AllowDBNull = false
            Me.columnDocumentFinalAmount.AllowDBNull = false
            ' AcCurrencyID allows at most 5 characters, fewer than the 20 allowed for the other
            ' IDs.
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.MaxLength = 5
            ' The currency rate and every local-currency amount are required too. A row must
            ' therefore carry both the document-currency and the local-currency figures.
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnDocumentLocalItemTotalPrice.AllowDBNull = false
            Me.columnDocumentLocalDiscountAmount.AllowDBNull = false
            Me.columnDocumentLocalNetAmount.AllowDBNull = false
            Me.columnDocumentLocalCentBalance.AllowDBNull = false
            Me.columnDocumentLocalFinalAmount.AllowDBNull = false
            ' Reference, remark, note and ship-to text columns are optional. They are capped at
            ' 100 characters, except RefDocumentNo at 50 and ShipToShipVia at 20.
            Me.columnRefDocumentNo.MaxLength = 50
            Me.columnDocumentRemark.MaxLength = 100
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.MaxLength = 100
            ' IsCancel is required even though it sits among the optional remark columns, so every
            ' row must state it.
            Me.columnIsCancel.AllowDBNull = false
            Me.columnIsCancel.MaxLength = 1
            Me.columnDocumentValidityTerm.MaxLength = 100
            Me.columnDocumentDeliveryTerm.MaxLength = 100
            Me.columnDocumentYourReference.MaxLength = 100
            Me.columnDocumentCC.MaxLength = 100
            Me.columnDocumentPaymentTerm.MaxLength = 100
            Me.columnShipToRemark.MaxLength = 100
            Me.columnShipToShipVia.MaxLength = 20
            Me.columnShipToAddress1.MaxLength = 100
            Me.columnShipToAddress2.MaxLength = 100
            Me.columnShipToAddress3.MaxLength = 100
            Me.columnShipToAddress4.MaxLength = 100
            Me.columnShipToPhone1.MaxLength = 100
            Me.columnShipToPhone2.MaxLength = 100
            Me.columnShipToFax.MaxLength = 100
            Me.columnShipToContact1.MaxLength = 100
            Me.columnShipToContact2.MaxLength = 100
            Me.columnShipToAttention.MaxLength = 100
            ' The customer, term, salesman, location and company names and the company ID are
            ' required, unlike the optional ship-to text.
            Me.columnAcCustomerName.AllowDBNull = false
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnAcTermDesc.AllowDBNull = false
            Me.columnAcTermDesc.MaxLength = 100
            Me.columnAcSalesmanName.AllowDBNull = false
            Me.columnAcSalesmanName.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.MaxLength = 100
            ' The company ID has the same 20-character limit as the other non-currency IDs.
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already has this table's columns. It joins Rows only when
        ''' passed to Rows.Add, and every column marked AllowDBNull = false must be filled before
        ''' that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcvw_popAcCusQuotationMRow() As Acvw_popAcCusQuotationMRow
            ' NewRow creates the row through the NewRowFromBuilder override below, so this cast to
            ' the typed row succeeds.
            Return CType(Me.NewRow,Acvw_popAcCusQuotationMRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row for this table, so rows it
        ''' builds are of the typed row class rather than plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acvw_popAcCusQuotationMRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it needs arrays of
        ''' this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acvw_popAcCusQuotationMRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change has been applied. The base call comes first, so the standard
        ''' RowChanged event fires before the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing when no handler is attached, so the argument
            ' object is created only when someone is listening.
            If (Not (Me.Acvw_popAcCusQuotationMRowChangedEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so handlers can tell an add from a change
                ' or a commit.
                RaiseEvent Acvw_popAcCusQuotationMRowChanged(Me, New Acvw_popAcCusQuotationMRowChangeEvent(CType(e.Row,Acvw_popAcCusQuotationMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. Handlers see the row while the change is still pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Acvw_popAcCusQuotationMRowChangingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCusQuotationMRowChanging(Me, New Acvw_popAcCusQuotationMRowChangeEvent(CType(e.Row,Acvw_popAcCusQuotationMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked deleted. Reading the row's current values at this point
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Acvw_popAcCusQuotationMRowDeletedEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCusQuotationMRowDeleted(Me, New Acvw_popAcCusQuotationMRowChangeEvent(CType(e.Row,Acvw_popAcCusQuotationMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Acvw_popAcCusQuotationMRowDeletingEvent) Is Nothing) Then
                RaiseEvent Acvw_popAcCusQuotationMRowDeleting(Me, New Acvw_popAcCusQuotationMRowChangeEvent(CType(e.Row,Acvw_popAcCusQuotationMRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, unlike Delete, which only marks it.
        ''' A removed row therefore does not appear in GetChanges, and an update sees no deletion
        ''' for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcvw_popAcCusQuotationMRow(ByVal row As Acvw_popAcCusQuotationMRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized through XmlSerializer or
        ''' a web service. The returned type accepts any XML Schema content followed by one
        ''' diffgram. It also makes sure the DataSet's own schema is present in xs once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' This is the complex type returned on both paths below. The only difference between
            ' the paths is whether dsSchema gets added to xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet is built on each call just to read its Namespace and its schema. This
            ' instance is never returned.
            Dim ds As ims30920PopAcCusQuotationMDM = New ims30920PopAcCusQuotationMDM()
            ' This allows zero to unbounded elements from the XML Schema namespace, because
            ' XmlSchemaAny expresses an unbounded MaxOccurs as Decimal.MaxValue. Lax processing
            ' validates an element only when a schema for it is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs of 1 with the default MaxOccurs of 1 means exactly one diffgram element
            ' must follow the schema content.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' This is the DataSet diffgram namespace. The diffgram element carries the row data,
            ' with current and original values.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes are fixed values. The table type name is a literal, so it does not
            ' follow a rename of the class and must be kept equal to it by hand.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The namespace attribute is fixed to the DataSet's Namespace. An XML document that
            ' gives a different value does not match this type.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Acvw_popAcCusQuotationMDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence is attached only after both wildcards are added, so the order is schema
            ' content first and diffgram second.
            type.Particle = sequence
            ' This is the DataSet's schema as an XmlSchema object. Its TargetNamespace selects
            ' which schemas in xs it is compared with.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds schemas for the same target namespace, each one is serialized
            ' and compared byte for byte with this DataSet's schema. An equal one ends the method
            ' before the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds this DataSet's schema, written once. s2 is refilled for each candidate
                ' schema that xs holds under the same namespace.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once, before the loop, because the same bytes are compared against
                    ' every candidate.
                    dsSchema.Write(s1)
                    ' Only schemas registered under this same target namespace are candidates.
                    ' Schemas in other namespaces are never compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The buffer is reused for every candidate, so it is truncated first.
                        ' Otherwise bytes from a longer, earlier schema would stay past the end of
                        ' the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so bytes are compared only
                        ' when the lengths match.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both positions at the end of the data, so both are
                            ' rewound before reading. Example: both streams are 500 bytes and
                            ' differ at index 120. The loop stops with s1.Position at 121, which
                            ' is not 500, so this candidate fails and the next one is tried. A
                            ' 480-byte candidate is skipped without any reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because ReadByte in the condition advances
                            ' both streams. The loop stops at the end of s1 or at the first pair
                            ' of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This block also runs on the early Return, so both memory streams are closed
                    ' on every path out of the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when xs has no schema for the target namespace or none compared
            ' equal, and only then is the DataSet schema added.
            xs.Add(dsSchema)
            ' The same type object is returned on this path as on the early exit. This path also
            ' leaves dsSchema registered in xs.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_popAcCusQuotationDDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_popAcCusQuotationDRow)
        
        ''' <summary>
        ''' Each column field is read through its matching Column property. Selected, MatchQuantity
        ''' and ItemBalanceQuantity are declared before the line-item ID and the quotation header
        ''' ID.
        ''' </summary>
        Private columnSelected As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Quantity for matching this line.
        ''' </summary>
        Private columnMatchQuantity As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Remaining quantity for this line. Nothing in this class computes it from MatchQuantity.
        ''' </summary>
        Private columnItemBalanceQuantity As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the line's own ID.
        ''' </summary>
        Private columnAcCusQuotationDID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Has the same column name as the header table's primary key. No relation or constraint
        ''' linking the two tables is declared in this class.
        ''' </summary>
        Private columnAcCusQuotationMID As Global.System.Data.DataColumn
        
        Private columnItemNo As Global.System.Data.DataColumn
        
        Private columnItemDisplaySeq As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass runs, so the columns and constraints are created on
        ''' a table that is already named.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name identifies the table within the DataSet and is the element name used when
            ' the table is written to XML.
            Me.TableName = "Acvw_popAcCusQuotationD"
            ' BeginInit and EndInit bracket the column setup, so initialization work waits until
            ' every column and constraint has been added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table, which must belong to a DataSet.
        ''' table.DataSet is read unchecked, so a table with no DataSet throws
        ''' NullReferenceException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source DataSet's value.
            ' Otherwise this table keeps following the setting of the DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is set only when it differs from the source
            ' DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            ' Only table-level settings are copied here, and no columns or rows are taken from
            ' table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the table from info
        ''' first, and InitVars runs after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn object itself. Callers can then index rows
        ''' by column without a name lookup and read the column's Ordinal or settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatchQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemBalanceQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemBalanceQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusQuotationDIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the column that holds the line's own ID. AcCusQuotationMIDColumn below
                ' returns the header ID column.
                Return Me.columnAcCusQuotationDID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusQuotationMIDColumn() As Global.System.Data.DataColumn
            Get
                ' This column has the same name as the header table's key, so callers match lines
                ' to a header by comparing these values.
                Return Me.columnAcCusQuotationMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDisplaySeqColumn() As Global.System.Data.DataColumn
            Get
                ' ItemDisplaySeqColumn is the last of the column properties, and like the others
                ' it exposes a field that the constructors do not set directly.
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
    End Class
    
End Class

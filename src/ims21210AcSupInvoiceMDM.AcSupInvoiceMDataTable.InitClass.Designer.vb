Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Partial Public Class ims21210AcSupInvoiceMDM
    Inherits DataSet
    
    Partial Public Class AcSupInvoiceMDataTable
        Inherits TypedTableBase(Of AcSupInvoiceMRow)
        
        ''' <summary>
        ''' Builds the whole column schema of the supplier invoice header table: the columns, the
        ''' primary key, and each column's required flag, caption, length limit and default. The
        ''' DebuggerNonUserCode attribute makes the debugger step over this method when Just My Code
        ''' is on. The GeneratedCode attribute names the typed DataSet generator that writes this
        ''' method from the dataset schema, so column changes belong in that schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is built the same way: a name, a CLR type, no expression and
            ' MappingType.Element. Because the expression is Nothing, nothing in this table is
            ' computed. Totals, local amounts, balances and GST splits are plain stored values,
            ' and whatever fills the row must keep them consistent with each other. Element
            ' mapping writes each column as a child XML element rather than an attribute.
            Me.columnAcSupInvoiceMID = New DataColumn("AcSupInvoiceMID", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Columns take ordinal positions in the order they are added. ItemArray, positional
            ' indexers and anything else that reads columns by position rely on this sequence.
            ' Inserting a column in the middle shifts the position of every column after it.
            MyBase.Columns.Add(Me.columnAcSupInvoiceMID)
            ' The column name, not the caption, is what by-name indexers use, what appears as the
            ' XML element name, and what merging and loading use to match columns. Renaming a
            ' column breaks all of these. Changing a caption breaks none of them.
            Me.columnAcSupplierID = New DataColumn("AcSupplierID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierID)
            Me.columnAcLocationID = New DataColumn("AcLocationID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationID)
            ' Date columns keep the default DateTimeMode of UnspecifiedLocal. When the table is
            ' written to XML, for example when it is passed through the web service this file
            ' belongs to, each value carries the writer's time zone offset. When it is read back,
            ' the value is shifted to the reader's local time. A document date stored as midnight
            ' can therefore land on the previous or the next day on a machine in another zone.
            ' This applies to every Date column in the table, including the pure date fields such
            ' as GSTDocumentDate and EInvoiceDate.
            Me.columnDocumentDate = New DataColumn("DocumentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDate)
            Me.columnAcTermID = New DataColumn("AcTermID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermID)
            Me.columnSupplierDONumber = New DataColumn("SupplierDONumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierDONumber)
            Me.columnSupplierInvoiceNumber = New DataColumn("SupplierInvoiceNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierInvoiceNumber)
            ' Amounts are Decimal, which stores base-ten values such as 0.10 exactly. A DataColumn
            ' has no precision or scale, so the table does not enforce rounding to cents. A value
            ' with more decimal places than the database holds is accepted here and is only cut
            ' down or rejected when it is saved.
            Me.columnDocumentItemGrossTotal = New DataColumn("DocumentItemGrossTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotal)
            Me.columnDocumentItemDiscountTotal = New DataColumn("DocumentItemDiscountTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountTotal)
            Me.columnDocumentItemTaxTotal = New DataColumn("DocumentItemTaxTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTaxTotal)
            Me.columnDocumentItemTotalPrice = New DataColumn("DocumentItemTotalPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPrice)
            Me.columnDocumentDiscountType = New DataColumn("DocumentDiscountType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountType)
            Me.columnDocumentDiscountAmount = New DataColumn("DocumentDiscountAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountAmount)
            Me.columnDocumentNetAmount = New DataColumn("DocumentNetAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNetAmount)
            Me.columnDocumentCentBalance = New DataColumn("DocumentCentBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCentBalance)
            Me.columnDocumentFinalAmount = New DataColumn("DocumentFinalAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentFinalAmount)
            Me.columnAcCurrencyID = New DataColumn("AcCurrencyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCurrencyID)
            ' CurrencyRate is required and has no default, so every new row must be given an
            ' explicit rate before Rows.Add. The Local amount columns below sit beside their
            ' currency counterparts, but no expression links either of them to this rate. For
            ' example, a final amount of 100.00 at a rate of 4.5 does not produce a local final
            ' amount of 450.00 by itself; the caller must store that figure.
            Me.columnCurrencyRate = New DataColumn("CurrencyRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnDocumentLocalItemTaxTotal = New DataColumn("DocumentLocalItemTaxTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTaxTotal)
            Me.columnDocumentLocalItemTotalPrice = New DataColumn("DocumentLocalItemTotalPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemTotalPrice)
            Me.columnDocumentLocalDiscountAmount = New DataColumn("DocumentLocalDiscountAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalDiscountAmount)
            Me.columnDocumentLocalNetAmount = New DataColumn("DocumentLocalNetAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalNetAmount)
            Me.columnDocumentLocalCentBalance = New DataColumn("DocumentLocalCentBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalCentBalance)
            Me.columnDocumentLocalFinalAmount = New DataColumn("DocumentLocalFinalAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalFinalAmount)
            Me.columnRefDocumentNo = New DataColumn("RefDocumentNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefDocumentNo)
            Me.columnDocumentRemark = New DataColumn("DocumentRemark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentRemark)
            Me.columnExtraRemark1 = New DataColumn("ExtraRemark1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark1)
            Me.columnExtraRemark2 = New DataColumn("ExtraRemark2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark2)
            Me.columnExtraRemark3 = New DataColumn("ExtraRemark3", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark3)
            Me.columnExtraRemark4 = New DataColumn("ExtraRemark4", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtraRemark4)
            Me.columnDocumentNote = New DataColumn("DocumentNote", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentNote)
            ' IsCancel stores a one-character string flag rather than a Boolean.
            Me.columnIsCancel = New DataColumn("IsCancel", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCancel)
            Me.columnImportDeclarationNumber = New DataColumn("ImportDeclarationNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDeclarationNumber)
            Me.columnCreateBy = New DataColumn("CreateBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnCreateDate = New DataColumn("CreateDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New DataColumn("EditBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New DataColumn("EditDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            ' Stamp is an Integer that is required and has no default. Every new row must set it
            ' explicitly before it can be added.
            Me.columnStamp = New DataColumn("Stamp", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcSupplierName = New DataColumn("AcSupplierName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcSupplierName)
            Me.columnAcTermDesc = New DataColumn("AcTermDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTermDesc)
            Me.columnAcLocationDesc = New DataColumn("AcLocationDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcLocationDesc)
            Me.columnAcCompanyID = New DataColumn("AcCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcCompanyName = New DataColumn("AcCompanyName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyName)
            Me.columnIsEnableGST = New DataColumn("IsEnableGST", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableGST)
            Me.columnDocumentItemGrossTotalWithGST = New DataColumn("DocumentItemGrossTotalWithGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotalWithGST)
            Me.columnDocumentItemGrossTotalWithoutGST = New DataColumn("DocumentItemGrossTotalWithoutGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGrossTotalWithoutGST)
            Me.columnDocumentItemDiscountAmountWithGST = New DataColumn("DocumentItemDiscountAmountWithGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountAmountWithGST)
            Me.columnDocumentItemDiscountAmountWithoutGST = New DataColumn("DocumentItemDiscountAmountWithoutGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemDiscountAmountWithoutGST)
            Me.columnDocumentItemTotalPriceWithGST = New DataColumn("DocumentItemTotalPriceWithGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithGST)
            Me.columnDocumentItemTotalPriceWithoutGST = New DataColumn("DocumentItemTotalPriceWithoutGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemTotalPriceWithoutGST)
            Me.columnDocumentItemGSTAmount = New DataColumn("DocumentItemGSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTAmount)
            Me.columnDocumentItemLocalGSTAmount = New DataColumn("DocumentItemLocalGSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTAmount)
            Me.columnDocumentLocalItemGrossTotal = New DataColumn("DocumentLocalItemGrossTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotal)
            Me.columnDocumentLocalItemGrossTotalWithGST = New DataColumn("DocumentLocalItemGrossTotalWithGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotalWithGST)
            Me.columnDocumentLocalItemGrossTotalWithoutGST = New DataColumn("DocumentLocalItemGrossTotalWithoutGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemGrossTotalWithoutGST)
            Me.columnDocumentLocalItemDiscountTotalWithGST = New DataColumn("DocumentLocalItemDiscountTotalWithGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemDiscountTotalWithGST)
            Me.columnDocumentLocalItemDiscountTotalWithoutGST = New DataColumn("DocumentLocalItemDiscountTotalWithoutGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalItemDiscountTotalWithoutGST)
            Me.columnAccountNoTrade = New DataColumn("AccountNoTrade", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTrade)
            Me.columnAccountNoDiscount = New DataColumn("AccountNoDiscount", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoDiscount)
            Me.columnAccountNoTax = New DataColumn("AccountNoTax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoTax)
            Me.columnAccountDescTrade = New DataColumn("AccountDescTrade", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTrade)
            Me.columnAccountDescTax = New DataColumn("AccountDescTax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescTax)
            Me.columnAccountDescDiscount = New DataColumn("AccountDescDiscount", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescDiscount)
            Me.columnDocumentIsGSTSelfBilled = New DataColumn("DocumentIsGSTSelfBilled", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentIsGSTSelfBilled)
            Me.columnDocumentGSTSelfBilledApprovalNumber = New DataColumn("DocumentGSTSelfBilledApprovalNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentGSTSelfBilledApprovalNumber)
            Me.columnAcAccountJobID = New DataColumn("AcAccountJobID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobID)
            Me.columnAcAccountDepartmentID = New DataColumn("AcAccountDepartmentID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentID)
            Me.columnAcAccountJobDesc = New DataColumn("AcAccountJobDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountJobDesc)
            Me.columnAcAccountDepartmentDesc = New DataColumn("AcAccountDepartmentDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcAccountDepartmentDesc)
            Me.columnDocumentItemGSTAdjustmentAmount = New DataColumn("DocumentItemGSTAdjustmentAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTAdjustmentAmount)
            Me.columnDocumentItemLocalGSTAdjustmentAmount = New DataColumn("DocumentItemLocalGSTAdjustmentAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTAdjustmentAmount)
            Me.columnDocumentItemGSTSystemAmount = New DataColumn("DocumentItemGSTSystemAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTSystemAmount)
            Me.columnDocumentItemLocalGSTSystemAmount = New DataColumn("DocumentItemLocalGSTSystemAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTSystemAmount)
            Me.columnAcTaxIDDocumentDiscount = New DataColumn("AcTaxIDDocumentDiscount", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDDocumentDiscount)
            Me.columnDocumentDiscountIsGSTInclusive = New DataColumn("DocumentDiscountIsGSTInclusive", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountIsGSTInclusive)
            Me.columnDocumentDiscountGSTPercent = New DataColumn("DocumentDiscountGSTPercent", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountGSTPercent)
            Me.columnDocumentDiscountAmountWithGST = New DataColumn("DocumentDiscountAmountWithGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountAmountWithGST)
            Me.columnDocumentDiscountAmountWithoutGST = New DataColumn("DocumentDiscountAmountWithoutGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountAmountWithoutGST)
            Me.columnDocumentLocalDiscountAmountWithGST = New DataColumn("DocumentLocalDiscountAmountWithGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalDiscountAmountWithGST)
            Me.columnDocumentLocalDiscountAmountWithoutGST = New DataColumn("DocumentLocalDiscountAmountWithoutGST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalDiscountAmountWithoutGST)
            Me.columnDocumentDiscountGSTAmount = New DataColumn("DocumentDiscountGSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountGSTAmount)
            Me.columnDocumentLocalDiscountGSTAmount = New DataColumn("DocumentLocalDiscountGSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalDiscountGSTAmount)
            Me.columnDocumentTotalGSTAmount = New DataColumn("DocumentTotalGSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalGSTAmount)
            Me.columnDocumentTotalLocalGSTAmount = New DataColumn("DocumentTotalLocalGSTAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTotalLocalGSTAmount)
            Me.columnAccountNoGSTForDiscount = New DataColumn("AccountNoGSTForDiscount", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountNoGSTForDiscount)
            Me.columnAccountDescGSTForDiscount = New DataColumn("AccountDescGSTForDiscount", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountDescGSTForDiscount)
            Me.columnIsDeferredGST = New DataColumn("IsDeferredGST", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeferredGST)
            Me.columnGSTDocumentDate = New DataColumn("GSTDocumentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTDocumentDate)
            ' The paid and balance columns default to 0. See their settings below for which ones
            ' also accept DBNull.
            Me.columnDocumentLocalMatchAmount = New DataColumn("DocumentLocalMatchAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalMatchAmount)
            Me.columnDocumentLocalBalanceAmount = New DataColumn("DocumentLocalBalanceAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentLocalBalanceAmount)
            Me.columnDocumentCurrencyMatchAmount = New DataColumn("DocumentCurrencyMatchAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCurrencyMatchAmount)
            Me.columnDocumentCurrencyBalanceAmount = New DataColumn("DocumentCurrencyBalanceAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCurrencyBalanceAmount)
            Me.columnAcPurchaseGroupMID = New DataColumn("AcPurchaseGroupMID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPurchaseGroupMID)
            Me.columnDocumentItemGSTAdjustmentAmount_SRCA_C = New DataColumn("DocumentItemGSTAdjustmentAmount_SRCA_C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemGSTAdjustmentAmount_SRCA_C)
            Me.columnDocumentItemLocalGSTAdjustmentAmount_SRCA_C = New DataColumn("DocumentItemLocalGSTAdjustmentAmount_SRCA_C", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalGSTAdjustmentAmount_SRCA_C)
            Me.columnSSTExemptionCertNumber = New DataColumn("SSTExemptionCertNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSTExemptionCertNumber)
            Me.columnIsEnableSLT = New DataColumn("IsEnableSLT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSLT)
            Me.columnIsEnableSVT = New DataColumn("IsEnableSVT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableSVT)
            Me.columnIsAllowExceedCreditLimit = New DataColumn("IsAllowExceedCreditLimit", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditLimit)
            Me.columnIsAllowExceedCreditTerm = New DataColumn("IsAllowExceedCreditTerm", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAllowExceedCreditTerm)
            ' The credit limit and outstanding amount are stored on the invoice row itself. Their
            ' defaults are set below.
            Me.columnLocalCreditLimit = New DataColumn("LocalCreditLimit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalCreditLimit)
            Me.columnLocalBalanceAmount = New DataColumn("LocalBalanceAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalBalanceAmount)
            Me.columnLongestOutstandingDate = New DataColumn("LongestOutstandingDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongestOutstandingDate)
            Me.columnLongestOustandingDays = New DataColumn("LongestOustandingDays", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongestOustandingDays)
            Me.columnIsExceedCreditTerm = New DataColumn("IsExceedCreditTerm", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExceedCreditTerm)
            Me.columnIsExceedCreditLimit = New DataColumn("IsExceedCreditLimit", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsExceedCreditLimit)
            Me.columnTermDays = New DataColumn("TermDays", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermDays)
            ' The e-invoice columns start here. Most of them accept DBNull. The exceptions are set
            ' below.
            Me.columnIsEnableEInvoiceMYS = New DataColumn("IsEnableEInvoiceMYS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEnableEInvoiceMYS)
            Me.columnAcEInvoiceDocumentFlowID = New DataColumn("AcEInvoiceDocumentFlowID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentFlowID)
            Me.columnAcEInvoiceDocumentStatusID = New DataColumn("AcEInvoiceDocumentStatusID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentStatusID)
            Me.columnAcEInvoiceDocumentOverallStatusID = New DataColumn("AcEInvoiceDocumentOverallStatusID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallStatusID)
            Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom = New DataColumn("ConsolidatedEInvoiceEligibleSubmitDateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom)
            Me.columnConsolidatedEInvoiceEligibleSubmitDateTo = New DataColumn("ConsolidatedEInvoiceEligibleSubmitDateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidatedEInvoiceEligibleSubmitDateTo)
            Me.columnConsolidatedEInvoiceScheduledSubmitDate = New DataColumn("ConsolidatedEInvoiceScheduledSubmitDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsolidatedEInvoiceScheduledSubmitDate)
            Me.columnEInvoiceEligibleSubmitDateFrom = New DataColumn("EInvoiceEligibleSubmitDateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleSubmitDateFrom)
            Me.columnEInvoiceEligibleSubmitDateTo = New DataColumn("EInvoiceEligibleSubmitDateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleSubmitDateTo)
            Me.columnEInvoiceEligibleScheduledSubmitDate = New DataColumn("EInvoiceEligibleScheduledSubmitDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleScheduledSubmitDate)
            Me.columnEInvoiceEligibleRequestRejectDateFrom = New DataColumn("EInvoiceEligibleRequestRejectDateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleRequestRejectDateFrom)
            Me.columnEInvoiceEligibleRequestRejectDateTo = New DataColumn("EInvoiceEligibleRequestRejectDateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleRequestRejectDateTo)
            Me.columnEInvoiceEligibleCancelDateFrom = New DataColumn("EInvoiceEligibleCancelDateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleCancelDateFrom)
            Me.columnEInvoiceEligibleCancelDateTo = New DataColumn("EInvoiceEligibleCancelDateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceEligibleCancelDateTo)
            Me.columnIsConsolidatedEInvoice = New DataColumn("IsConsolidatedEInvoice", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsConsolidatedEInvoice)
            Me.columnEInvoiceDocumentNumber_Consolidated = New DataColumn("EInvoiceDocumentNumber_Consolidated", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentNumber_Consolidated)
            Me.columnEInvoiceRegName_Supplier = New DataColumn("EInvoiceRegName_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegName_Supplier)
            Me.columnEInvoiceRegName_Buyer = New DataColumn("EInvoiceRegName_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegName_Buyer)
            Me.columnEInvoiceRegTIN_Supplier = New DataColumn("EInvoiceRegTIN_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTIN_Supplier)
            Me.columnEInvoiceRegNumber_Supplier = New DataColumn("EInvoiceRegNumber_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_Supplier)
            Me.columnEInvoiceSupplierRegType = New DataColumn("EInvoiceSupplierRegType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSupplierRegType)
            Me.columnEInvoiceRegSSTNumber_Supplier = New DataColumn("EInvoiceRegSSTNumber_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegSSTNumber_Supplier)
            Me.columnEInvoiceRegTourismTaxRegNumber_Supplier = New DataColumn("EInvoiceRegTourismTaxRegNumber_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTourismTaxRegNumber_Supplier)
            Me.columnEInvoiceRegEmail_Supplier = New DataColumn("EInvoiceRegEmail_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegEmail_Supplier)
            Me.columnAcEInvoiceSupplierMSICID_Supplier = New DataColumn("AcEInvoiceSupplierMSICID_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceSupplierMSICID_Supplier)
            Me.columnEInvoiceRegBusinessActivityDescription_Supplier = New DataColumn("EInvoiceRegBusinessActivityDescription_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegBusinessActivityDescription_Supplier)
            Me.columnEInvoiceRegTIN_Buyer = New DataColumn("EInvoiceRegTIN_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegTIN_Buyer)
            Me.columnEInvoiceRegNumber_Buyer = New DataColumn("EInvoiceRegNumber_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegNumber_Buyer)
            Me.columnEInvoiceBuyerRegType = New DataColumn("EInvoiceBuyerRegType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBuyerRegType)
            Me.columnEInvoiceRegSSTNumber_Buyer = New DataColumn("EInvoiceRegSSTNumber_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegSSTNumber_Buyer)
            Me.columnEInvoiceRegEmail_Buyer = New DataColumn("EInvoiceRegEmail_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegEmail_Buyer)
            Me.columnEInvoiceAddressLine0_Supplier = New DataColumn("EInvoiceAddressLine0_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine0_Supplier)
            Me.columnEInvoiceAddressLine1_Supplier = New DataColumn("EInvoiceAddressLine1_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine1_Supplier)
            Me.columnEInvoiceAddressLine2_Supplier = New DataColumn("EInvoiceAddressLine2_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine2_Supplier)
            Me.columnEInvoiceAddressPostalZone_Supplier = New DataColumn("EInvoiceAddressPostalZone_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressPostalZone_Supplier)
            Me.columnEInvoiceAddressCityName_Supplier = New DataColumn("EInvoiceAddressCityName_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressCityName_Supplier)
            Me.columnAcEInvoiceAddressStateID_Supplier = New DataColumn("AcEInvoiceAddressStateID_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateID_Supplier)
            Me.columnAcEInvoiceAddressCountryID_Supplier = New DataColumn("AcEInvoiceAddressCountryID_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID_Supplier)
            Me.columnEInvoiceAddressLine0_Buyer = New DataColumn("EInvoiceAddressLine0_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine0_Buyer)
            Me.columnEInvoiceAddressLine1_Buyer = New DataColumn("EInvoiceAddressLine1_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine1_Buyer)
            Me.columnEInvoiceAddressLine2_Buyer = New DataColumn("EInvoiceAddressLine2_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressLine2_Buyer)
            Me.columnEInvoiceAddressPostalZone_Buyer = New DataColumn("EInvoiceAddressPostalZone_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressPostalZone_Buyer)
            Me.columnEInvoiceAddressCityName_Buyer = New DataColumn("EInvoiceAddressCityName_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAddressCityName_Buyer)
            Me.columnAcEInvoiceAddressStateID_Buyer = New DataColumn("AcEInvoiceAddressStateID_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateID_Buyer)
            Me.columnAcEInvoiceAddressCountryID_Buyer = New DataColumn("AcEInvoiceAddressCountryID_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID_Buyer)
            Me.columnEInvoiceRegContactNumber_Supplier = New DataColumn("EInvoiceRegContactNumber_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegContactNumber_Supplier)
            Me.columnEInvoiceRegContactNumber_Buyer = New DataColumn("EInvoiceRegContactNumber_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRegContactNumber_Buyer)
            Me.columnEInvoiceVersion = New DataColumn("EInvoiceVersion", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceVersion)
            Me.columnAcEInvoiceDocumentTypeID = New DataColumn("AcEInvoiceDocumentTypeID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeID)
            Me.columnEInvoiceDocumentNumber = New DataColumn("EInvoiceDocumentNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentNumber)
            Me.columnEInvoiceValidationUUID_Original = New DataColumn("EInvoiceValidationUUID_Original", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationUUID_Original)
            Me.columnEInvoiceCancelReason = New DataColumn("EInvoiceCancelReason", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCancelReason)
            Me.columnEInvoiceDate = New DataColumn("EInvoiceDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDate)
            Me.columnEInvoiceDateTime = New DataColumn("EInvoiceDateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDateTime)
            Me.columnEInvoiceIssuerDigitalSignature = New DataColumn("EInvoiceIssuerDigitalSignature", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIssuerDigitalSignature)
            Me.columnAcEInvoiceCurrencyID = New DataColumn("AcEInvoiceCurrencyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceCurrencyID)
            Me.columnEInvoiceCurrencyRate = New DataColumn("EInvoiceCurrencyRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCurrencyRate)
            Me.columnAcEInvoiceBillingFrequencyID = New DataColumn("AcEInvoiceBillingFrequencyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceBillingFrequencyID)
            Me.columnEInvoiceBillingPeriodStartDate = New DataColumn("EInvoiceBillingPeriodStartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBillingPeriodStartDate)
            Me.columnEInvoiceBillingPeriodEndDate = New DataColumn("EInvoiceBillingPeriodEndDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBillingPeriodEndDate)
            Me.columnAcEInvoiceItemTaxTypeID_Document = New DataColumn("AcEInvoiceItemTaxTypeID_Document", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeID_Document)
            Me.columnEInvoiceDocumentTaxAmountPerTaxType = New DataColumn("EInvoiceDocumentTaxAmountPerTaxType", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentTaxAmountPerTaxType)
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType = New DataColumn("EInvoiceDocumentTotalTaxableAmountPerTaxType", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType)
            Me.columnEInvoiceDocumentTaxExemptionDetails = New DataColumn("EInvoiceDocumentTaxExemptionDetails", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentTaxExemptionDetails)
            Me.columnEInvoiceDocumentAmountExemptedFromTax = New DataColumn("EInvoiceDocumentAmountExemptedFromTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceDocumentAmountExemptedFromTax)
            Me.columnEInvoiceTotalExcludingTax = New DataColumn("EInvoiceTotalExcludingTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalExcludingTax)
            Me.columnEInvoiceTotalIncludingTax = New DataColumn("EInvoiceTotalIncludingTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalIncludingTax)
            Me.columnEInvoiceTotalNetAmount = New DataColumn("EInvoiceTotalNetAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalNetAmount)
            Me.columnEInvoiceTotalDiscountValue = New DataColumn("EInvoiceTotalDiscountValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalDiscountValue)
            Me.columnEInvoiceTotalFeeChargeAmount = New DataColumn("EInvoiceTotalFeeChargeAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalFeeChargeAmount)
            Me.columnEInvoiceTotalTaxAmount = New DataColumn("EInvoiceTotalTaxAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalTaxAmount)
            Me.columnEInvoiceTotalPayableAmount = New DataColumn("EInvoiceTotalPayableAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTotalPayableAmount)
            Me.columnEInvoiceRoundingAmount = New DataColumn("EInvoiceRoundingAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceRoundingAmount)
            Me.columnAcEInvoicePaymentModeID = New DataColumn("AcEInvoicePaymentModeID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoicePaymentModeID)
            Me.columnEInvoiceSupplierBankAccountNumber = New DataColumn("EInvoiceSupplierBankAccountNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSupplierBankAccountNumber)
            Me.columnEInvoicePaymentTerms = New DataColumn("EInvoicePaymentTerms", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePaymentTerms)
            Me.columnEInvoicePrePaymentAmount = New DataColumn("EInvoicePrePaymentAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentAmount)
            Me.columnEInvoicePrePaymentDate = New DataColumn("EInvoicePrePaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentDate)
            Me.columnEInvoicePrePaymentDateTime = New DataColumn("EInvoicePrePaymentDateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentDateTime)
            Me.columnEInvoicePrePaymentReferenceNumber = New DataColumn("EInvoicePrePaymentReferenceNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePrePaymentReferenceNumber)
            Me.columnEInvoiceBillReferenceNumber = New DataColumn("EInvoiceBillReferenceNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceBillReferenceNumber)
            Me.columnEInvoiceIsShippingRecipientApplicable = New DataColumn("EInvoiceIsShippingRecipientApplicable", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsShippingRecipientApplicable)
            Me.columnEInvoiceIsBillingSameAsShipping = New DataColumn("EInvoiceIsBillingSameAsShipping", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIsBillingSameAsShipping)
            Me.columnEInvoiceShippingRecipientName = New DataColumn("EInvoiceShippingRecipientName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientName)
            Me.columnEInvoiceShippingRecipientAddressLine0 = New DataColumn("EInvoiceShippingRecipientAddressLine0", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressLine0)
            Me.columnEInvoiceShippingRecipientAddressLine1 = New DataColumn("EInvoiceShippingRecipientAddressLine1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressLine1)
            Me.columnEInvoiceShippingRecipientAddressLine2 = New DataColumn("EInvoiceShippingRecipientAddressLine2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressLine2)
            Me.columnEInvoiceShippingRecipientAddressPostalZone = New DataColumn("EInvoiceShippingRecipientAddressPostalZone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressPostalZone)
            Me.columnEInvoiceShippingRecipientAddressCityName = New DataColumn("EInvoiceShippingRecipientAddressCityName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientAddressCityName)
            Me.columnAcEInvoiceAddressStateID_ShippingRecipient = New DataColumn("AcEInvoiceAddressStateID_ShippingRecipient", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateID_ShippingRecipient)
            Me.columnAcEInvoiceAddressCountryID_ShippingRecipient = New DataColumn("AcEInvoiceAddressCountryID_ShippingRecipient", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressCountryID_ShippingRecipient)
            Me.columnEInvoiceShippingRecipientTIN = New DataColumn("EInvoiceShippingRecipientTIN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientTIN)
            Me.columnEInvoiceShippingRecipientRegNumber = New DataColumn("EInvoiceShippingRecipientRegNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientRegNumber)
            Me.columnEInvoiceShippingRecipientRegType = New DataColumn("EInvoiceShippingRecipientRegType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceShippingRecipientRegType)
            Me.columnEInvoiceCustomsFormReferenceNumber = New DataColumn("EInvoiceCustomsFormReferenceNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCustomsFormReferenceNumber)
            Me.columnEInvoiceIncoterms = New DataColumn("EInvoiceIncoterms", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceIncoterms)
            Me.columnEInvoiceFreeTradeAgreement = New DataColumn("EInvoiceFreeTradeAgreement", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceFreeTradeAgreement)
            Me.columnEInvoiceAuthorisationNumberForCertifiedExporter = New DataColumn("EInvoiceAuthorisationNumberForCertifiedExporter", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAuthorisationNumberForCertifiedExporter)
            Me.columnEInvoiceCustomsFormNo2ReferenceNumber = New DataColumn("EInvoiceCustomsFormNo2ReferenceNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceCustomsFormNo2ReferenceNumber)
            Me.columnEInvoiceAdditionalDiscountAmount = New DataColumn("EInvoiceAdditionalDiscountAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAdditionalDiscountAmount)
            Me.columnEInvoiceAdditionalFeeAmount = New DataColumn("EInvoiceAdditionalFeeAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceAdditionalFeeAmount)
            Me.columnEInvoiceOtherChargesIsEnabled = New DataColumn("EInvoiceOtherChargesIsEnabled", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceOtherChargesIsEnabled)
            Me.columnEInvoiceOtherChargesAmount = New DataColumn("EInvoiceOtherChargesAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceOtherChargesAmount)
            Me.columnEInvoiceOtherChargesReason = New DataColumn("EInvoiceOtherChargesReason", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceOtherChargesReason)
            Me.columnEInvoiceSubmissionUUID = New DataColumn("EInvoiceSubmissionUUID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceSubmissionUUID)
            Me.columnEInvoiceValidationUUID = New DataColumn("EInvoiceValidationUUID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationUUID)
            Me.columnEInvoiceValidationDateTime = New DataColumn("EInvoiceValidationDateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationDateTime)
            Me.columnEInvoiceValidationDate = New DataColumn("EInvoiceValidationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationDate)
            Me.columnEInvoiceValidationLink = New DataColumn("EInvoiceValidationLink", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationLink)
            Me.columnEInvoiceProcessStamp = New DataColumn("EInvoiceProcessStamp", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessStamp)
            Me.columnEInvoiceProcessName = New DataColumn("EInvoiceProcessName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessName)
            Me.columnEInvoiceProcessBy = New DataColumn("EInvoiceProcessBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessBy)
            Me.columnEInvoiceProcessStartDate = New DataColumn("EInvoiceProcessStartDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessStartDate)
            Me.columnEInvoiceProcessEndDate = New DataColumn("EInvoiceProcessEndDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessEndDate)
            Me.columnEInvoiceProcessLog = New DataColumn("EInvoiceProcessLog", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceProcessLog)
            Me.columnEInvoiceTELBEBEXSelfServiceUrl = New DataColumn("EInvoiceTELBEBEXSelfServiceUrl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceTELBEBEXSelfServiceUrl)
            Me.columnAcEInvoiceDocumentOverallFlowID = New DataColumn("AcEInvoiceDocumentOverallFlowID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentOverallFlowID)
            Me.columnAcEInvoiceAddressStateDesc_Supplier = New DataColumn("AcEInvoiceAddressStateDesc_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateDesc_Supplier)
            Me.columnAcEInvoiceAddressStateDesc_Buyer = New DataColumn("AcEInvoiceAddressStateDesc_Buyer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateDesc_Buyer)
            Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient = New DataColumn("AcEInvoiceAddressStateDesc_ShippingRecipient", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient)
            Me.columnAcEInvoiceDocumentTypeDesc = New DataColumn("AcEInvoiceDocumentTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceDocumentTypeDesc)
            Me.columnAcEInvoicePaymentModeDesc = New DataColumn("AcEInvoicePaymentModeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoicePaymentModeDesc)
            Me.columnAcEInvoiceItemTaxTypeDesc_Document = New DataColumn("AcEInvoiceItemTaxTypeDesc_Document", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceItemTaxTypeDesc_Document)
            Me.columnEInvoiceMatchType = New DataColumn("EInvoiceMatchType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMatchType)
            Me.columnEInvoiceMatchDocumentNo = New DataColumn("EInvoiceMatchDocumentNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMatchDocumentNo)
            Me.columnEInvoiceMatchReferenceNumber = New DataColumn("EInvoiceMatchReferenceNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceMatchReferenceNumber)
            Me.columnAdvanceCostCalculationMethod = New DataColumn("AdvanceCostCalculationMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvanceCostCalculationMethod)
            Me.columnDocumentItemAdvanceCostAmount = New DataColumn("DocumentItemAdvanceCostAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemAdvanceCostAmount)
            Me.columnDocumentItemLocalAdvanceCostAmount = New DataColumn("DocumentItemLocalAdvanceCostAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentItemLocalAdvanceCostAmount)
            Me.columnAcStockDepartmentID = New DataColumn("AcStockDepartmentID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockDepartmentID)
            Me.columnEInvoicePeppolReceiverID = New DataColumn("EInvoicePeppolReceiverID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoicePeppolReceiverID)
            Me.columnAcPeppolTransactionMID = New DataColumn("AcPeppolTransactionMID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolTransactionMID)
            Me.columnPeppolGalsaroSyncDateTime = New DataColumn("PeppolGalsaroSyncDateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolGalsaroSyncDateTime)
            ' This is the only flag in the table typed as Boolean. Every other yes/no value is a
            ' one-character string such as "Y" or "N". Code copying flags between columns cannot
            ' treat them the same way. It has no default and accepts DBNull, so a new row holds
            ' DBNull here rather than False.
            Me.columnIsIncomingPeppolRequest = New DataColumn("IsIncomingPeppolRequest", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsIncomingPeppolRequest)
            Me.columnPeppolStatus = New DataColumn("PeppolStatus", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolStatus)
            Me.columnPeppolCustomizationID = New DataColumn("PeppolCustomizationID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolCustomizationID)
            Me.columnPeppolSenderID = New DataColumn("PeppolSenderID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSenderID)
            Me.columnPeppolSubmissionType = New DataColumn("PeppolSubmissionType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSubmissionType)
            ' The QR image has no MaxLength, so the table does not limit its length.
            Me.columnEInvoiceValidationQRImg = New DataColumn("EInvoiceValidationQRImg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceValidationQRImg)
            Me.columnPeppolPaymentTNC_Supplier = New DataColumn("PeppolPaymentTNC_Supplier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolPaymentTNC_Supplier)
            Me.columnPeppolInvoiceReferenceID = New DataColumn("PeppolInvoiceReferenceID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolInvoiceReferenceID)
            Me.columnAcEInvoiceCurrencyID_Invoice = New DataColumn("AcEInvoiceCurrencyID_Invoice", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceCurrencyID_Invoice)
            Me.columnAcEInvoiceCurrencyID_Tax = New DataColumn("AcEInvoiceCurrencyID_Tax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcEInvoiceCurrencyID_Tax)
            Me.columnPeppolInvoicePaymentDueDate = New DataColumn("PeppolInvoicePaymentDueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolInvoicePaymentDueDate)
            Me.columnAcPeppolBillingFrequencyID = New DataColumn("AcPeppolBillingFrequencyID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolBillingFrequencyID)
            Me.columnPeppolInvoiceNote = New DataColumn("PeppolInvoiceNote", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolInvoiceNote)
            Me.columnPeppolPurchaseOrderReference = New DataColumn("PeppolPurchaseOrderReference", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolPurchaseOrderReference)
            Me.columnPeppolSupplierBankAccountName = New DataColumn("PeppolSupplierBankAccountName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSupplierBankAccountName)
            Me.columnPeppolOtherDetailsReason = New DataColumn("PeppolOtherDetailsReason", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolOtherDetailsReason)
            Me.columnPeppolFileSourceSystem = New DataColumn("PeppolFileSourceSystem", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolFileSourceSystem)
            Me.columnPeppolReserveField1 = New DataColumn("PeppolReserveField1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField1)
            Me.columnPeppolReserveField2 = New DataColumn("PeppolReserveField2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField2)
            Me.columnPeppolReserveField3 = New DataColumn("PeppolReserveField3", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField3)
            Me.columnPeppolReserveField4 = New DataColumn("PeppolReserveField4", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField4)
            Me.columnPeppolReserveField5 = New DataColumn("PeppolReserveField5", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField5)
            Me.columnPeppolReserveField6 = New DataColumn("PeppolReserveField6", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField6)
            Me.columnPeppolReserveField7 = New DataColumn("PeppolReserveField7", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField7)
            Me.columnPeppolReserveField8 = New DataColumn("PeppolReserveField8", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField8)
            Me.columnPeppolReserveField9 = New DataColumn("PeppolReserveField9", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField9)
            Me.columnPeppolReserveField10 = New DataColumn("PeppolReserveField10", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolReserveField10)
            Me.columnPeppolSubmissionCallbackUrl = New DataColumn("PeppolSubmissionCallbackUrl", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSubmissionCallbackUrl)
            Me.columnAcPeppolTransactionDID = New DataColumn("AcPeppolTransactionDID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcPeppolTransactionDID)
            Me.columnPeppolOriginalInvoiceNo = New DataColumn("PeppolOriginalInvoiceNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolOriginalInvoiceNo)
            Me.columnPeppolSellerItemName = New DataColumn("PeppolSellerItemName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSellerItemName)
            Me.columnPeppolSellerItemID = New DataColumn("PeppolSellerItemID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolSellerItemID)
            Me.columnPeppolPurchaseOrderLineReference = New DataColumn("PeppolPurchaseOrderLineReference", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeppolPurchaseOrderLineReference)
            ' This column gets no settings later, so it accepts DBNull, has no default, and its
            ' caption is its column name.
            Me.columnEInvoiceItemTotalIncludingTax = New DataColumn("EInvoiceItemTotalIncludingTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvoiceItemTotalIncludingTax)
            ' This constraint is named PK_AcSupInvoiceM and its last argument is true, so besides
            ' enforcing uniqueness it becomes the table's primary key. Rows.Find and merges that
            ' match rows by key depend on it. A second row with the same AcSupInvoiceMID throws a
            ' ConstraintException when added, unless the dataset has EnforceConstraints turned
            ' off. In that case the duplicate is only reported once enforcement is turned back on.
            ' Strings are compared using the table's CaseSensitive setting, which is false unless
            ' the dataset changes it, so two IDs that differ only in letter case count as
            ' duplicates. The constraint must come after the column is added, because a constraint
            ' can only refer to columns already in this table.
            Me.Constraints.Add(New UniqueConstraint("PK_AcSupInvoiceM", New DataColumn() {Me.columnAcSupInvoiceMID}, true))
            ' Making the column the primary key has already made it required and unique. These two
            ' lines state the same rules again and change nothing.
            Me.columnAcSupInvoiceMID.AllowDBNull = false
            Me.columnAcSupInvoiceMID.Unique = true
            Me.columnAcSupInvoiceMID.Caption = "Document Number"
            ' MaxLength applies only to string columns. Assigning a longer value throws an
            ' ArgumentException rather than cutting the text short. A 21-character document number
            ' is rejected here, and a 20-character one is accepted.
            Me.columnAcSupInvoiceMID.MaxLength = 20
            ' AllowDBNull set to false is checked when the row is added to the table, or when the
            ' field of an attached row is set to DBNull. It is not checked on a row that NewRow
            ' has created but not yet added. A missing value fails with a NoNullAllowedException
            ' at that point.
            Me.columnAcSupplierID.AllowDBNull = false
            Me.columnAcSupplierID.Caption = "Supplier ID"
            Me.columnAcSupplierID.MaxLength = 20
            Me.columnAcLocationID.AllowDBNull = false
            Me.columnAcLocationID.Caption = "Location ID"
            Me.columnAcLocationID.MaxLength = 20
            ' The document date is required and has no default. A new row cannot be added until it
            ' is set.
            Me.columnDocumentDate.AllowDBNull = false
            Me.columnDocumentDate.Caption = "Document Date"
            Me.columnAcTermID.AllowDBNull = false
            Me.columnAcTermID.Caption = "Term ID"
            Me.columnAcTermID.MaxLength = 20
            Me.columnSupplierDONumber.Caption = "Supplier DO Number"
            Me.columnSupplierDONumber.MaxLength = 20
            Me.columnSupplierInvoiceNumber.AllowDBNull = false
            Me.columnSupplierInvoiceNumber.Caption = "Supplier Invoice Number"
            Me.columnSupplierInvoiceNumber.MaxLength = 20
            ' The item totals are required and have no default, so a document with no items still
            ' needs explicit values, such as 0, in each of them.
            Me.columnDocumentItemGrossTotal.AllowDBNull = false
            Me.columnDocumentItemGrossTotal.Caption = "Item Gross Total"
            Me.columnDocumentItemDiscountTotal.AllowDBNull = false
            Me.columnDocumentItemDiscountTotal.Caption = "Item Discount Total"
            Me.columnDocumentItemTaxTotal.AllowDBNull = false
            Me.columnDocumentItemTaxTotal.Caption = "Item Tax Total"
            Me.columnDocumentItemTotalPrice.AllowDBNull = false
            Me.columnDocumentItemTotalPrice.Caption = "Item Total Price"
            ' The discount type is the one discount field here that accepts DBNull. The discount
            ' amounts below it are required.
            Me.columnDocumentDiscountType.Caption = "Discount"
            Me.columnDocumentDiscountType.MaxLength = 20
            Me.columnDocumentDiscountAmount.AllowDBNull = false
            Me.columnDocumentDiscountAmount.Caption = "Discount Amount"
            Me.columnDocumentNetAmount.AllowDBNull = false
            Me.columnDocumentNetAmount.Caption = "Net Amount"
            Me.columnDocumentCentBalance.AllowDBNull = false
            Me.columnDocumentCentBalance.Caption = "Cent Balance"
            Me.columnDocumentFinalAmount.AllowDBNull = false
            Me.columnDocumentFinalAmount.Caption = "Final Amount"
            Me.columnAcCurrencyID.AllowDBNull = false
            Me.columnAcCurrencyID.Caption = "Currency ID"
            ' The currency ID is limited to 5 characters. The e-invoice currency ID below has the
            ' same limit, while the _Invoice and _Tax currency columns further down allow 40.
            Me.columnAcCurrencyID.MaxLength = 5
            Me.columnCurrencyRate.AllowDBNull = false
            Me.columnCurrencyRate.Caption = "Currency Rate"
            ' Unlike the other local totals in this group, this column is left nullable. A row can
            ' pass every other check while this value is still DBNull, so code summing local
            ' totals must handle DBNull here.
            Me.columnDocumentLocalItemTaxTotal.Caption = "Loca Item Total Tax"
            Me.columnDocumentLocalItemTotalPrice.AllowDBNull = false
            Me.columnDocumentLocalItemTotalPrice.Caption = "Local Item Total Price"
            Me.columnDocumentLocalDiscountAmount.AllowDBNull = false
            Me.columnDocumentLocalDiscountAmount.Caption = "Local Discount Amount"
            Me.columnDocumentLocalNetAmount.AllowDBNull = false
            Me.columnDocumentLocalNetAmount.Caption = "Local Net Amount"
            Me.columnDocumentLocalCentBalance.AllowDBNull = false
            Me.columnDocumentLocalCentBalance.Caption = "Local Cent Balance"
            Me.columnDocumentLocalFinalAmount.AllowDBNull = false
            Me.columnDocumentLocalFinalAmount.Caption = "Local Final Amount"
            Me.columnRefDocumentNo.Caption = "Reference"
            Me.columnRefDocumentNo.MaxLength = 50
            ' No MaxLength is set on the remark, so the table accepts text of any length. The note
            ' column below is the same. Any limit applies only where the value is saved.
            Me.columnDocumentRemark.Caption = "Remark"
            Me.columnExtraRemark1.Caption = "Extra Remark 1"
            ' Each of the four extra remarks is limited to 100 characters.
            Me.columnExtraRemark1.MaxLength = 100
            Me.columnExtraRemark2.Caption = "Extra Remark 2"
            Me.columnExtraRemark2.MaxLength = 100
            Me.columnExtraRemark3.Caption = "Extra Remark 3"
            Me.columnExtraRemark3.MaxLength = 100
            Me.columnExtraRemark4.Caption = "Extra Remark 4"
            Me.columnExtraRemark4.MaxLength = 100
            Me.columnDocumentNote.Caption = "Note"
            ' IsCancel is required, has no default, and is limited to one character. A new row
            ' must set it explicitly before it can be added.
            Me.columnIsCancel.AllowDBNull = false
            Me.columnIsCancel.Caption = "Is Cancelled"
            Me.columnIsCancel.MaxLength = 1
            ' The import declaration number is optional and limited to 30 characters.
            Me.columnImportDeclarationNumber.Caption = "Import Declaration Number"
            Me.columnImportDeclarationNumber.MaxLength = 30
            ' The audit columns (CreateBy, CreateDate, EditBy, EditDate) all accept DBNull. Only
            ' the two user IDs have a length limit, 20 characters each.
            Me.columnCreateBy.MaxLength = 20
            Me.columnEditBy.MaxLength = 20
            Me.columnStamp.AllowDBNull = false
            ' The supplier, term and location descriptions are required, just like their IDs. A
            ' row holding only the IDs cannot be added until the descriptions are filled in too.
            Me.columnAcSupplierName.AllowDBNull = false
            Me.columnAcSupplierName.Caption = "Supplier Name"
            Me.columnAcSupplierName.MaxLength = 100
            Me.columnAcTermDesc.AllowDBNull = false
            Me.columnAcTermDesc.Caption = "Term Description"
            Me.columnAcTermDesc.MaxLength = 100
            Me.columnAcLocationDesc.AllowDBNull = false
            Me.columnAcLocationDesc.Caption = "Location Description"
            Me.columnAcLocationDesc.MaxLength = 100
            ' The company ID and company name are both required on every row.
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcCompanyName.AllowDBNull = false
            Me.columnAcCompanyName.Caption = "Company Name"
            Me.columnAcCompanyName.MaxLength = 100
            ' The GST switch is a required one-character flag with no default.
            Me.columnIsEnableGST.AllowDBNull = false
            Me.columnIsEnableGST.Caption = "Is Enable GST"
            Me.columnIsEnableGST.MaxLength = 1
            ' Each "with GST" total has a "without GST" partner. Both are required and have no
            ' defaults, and nothing in the table checks that one pair member matches the other.
            Me.columnDocumentItemGrossTotalWithGST.AllowDBNull = false
            Me.columnDocumentItemGrossTotalWithGST.Caption = "Item Gross Total (With Tax)"
            Me.columnDocumentItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentItemGrossTotalWithoutGST.Caption = "Item Gross Total (Without Tax)"
            Me.columnDocumentItemDiscountAmountWithGST.AllowDBNull = false
            Me.columnDocumentItemDiscountAmountWithGST.Caption = "Item Discount Total (With Tax)"
            Me.columnDocumentItemDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnDocumentItemDiscountAmountWithoutGST.Caption = "Item Discount Total (Without Tax)"
            Me.columnDocumentItemTotalPriceWithGST.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithGST.Caption = "Item Total Price (With Tax)"
            Me.columnDocumentItemTotalPriceWithoutGST.AllowDBNull = false
            Me.columnDocumentItemTotalPriceWithoutGST.Caption = "Item Total Price (Without Tax)"
            Me.columnDocumentItemGSTAmount.AllowDBNull = false
            Me.columnDocumentItemGSTAmount.Caption = "Total Item Tax Amount"
            Me.columnDocumentItemLocalGSTAmount.AllowDBNull = false
            Me.columnDocumentItemLocalGSTAmount.Caption = "Total Item Tax Amount (Local)"
            ' The local gross totals follow the same rule: required, with no default.
            Me.columnDocumentLocalItemGrossTotal.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotal.Caption = "Local Item Gross Total"
            Me.columnDocumentLocalItemGrossTotalWithGST.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotalWithGST.Caption = "Local Item Gross Total (With Tax)"
            Me.columnDocumentLocalItemGrossTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalItemGrossTotalWithoutGST.Caption = "Local Item Gross Total (Without Tax)"
            Me.columnDocumentLocalItemDiscountTotalWithGST.AllowDBNull = false
            Me.columnDocumentLocalItemDiscountTotalWithGST.Caption = "Local Item Discount Total (With Tax)"
            Me.columnDocumentLocalItemDiscountTotalWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalItemDiscountTotalWithoutGST.Caption = "Local Item Discount Total (Without Tax)"
            ' The three posting account numbers (trade, discount, tax) and their descriptions are
            ' required. The numbers are limited to 20 characters and the descriptions to 100.
            Me.columnAccountNoTrade.AllowDBNull = false
            Me.columnAccountNoTrade.Caption = "Account Number (Trade Debtor Control)"
            Me.columnAccountNoTrade.MaxLength = 20
            Me.columnAccountNoDiscount.AllowDBNull = false
            Me.columnAccountNoDiscount.Caption = "Account Number (Purchase Discount)"
            Me.columnAccountNoDiscount.MaxLength = 20
            Me.columnAccountNoTax.AllowDBNull = false
            Me.columnAccountNoTax.Caption = "Account Number (Purchase Tax)"
            Me.columnAccountNoTax.MaxLength = 20
            Me.columnAccountDescTrade.AllowDBNull = false
            Me.columnAccountDescTrade.Caption = "Account Description (Trade Debtor Control)"
            Me.columnAccountDescTrade.MaxLength = 100
            Me.columnAccountDescTax.AllowDBNull = false
            Me.columnAccountDescTax.Caption = "Account Description (Purchase Tax)"
            Me.columnAccountDescTax.MaxLength = 100
            Me.columnAccountDescDiscount.AllowDBNull = false
            Me.columnAccountDescDiscount.Caption = "Account Description (Purchase Discount)"
            Me.columnAccountDescDiscount.MaxLength = 100
            ' The self-billed flag is required. Its approval number below is optional and limited
            ' to 30 characters.
            Me.columnDocumentIsGSTSelfBilled.AllowDBNull = false
            Me.columnDocumentIsGSTSelfBilled.Caption = "Is GST Self-Billed Invoice"
            Me.columnDocumentIsGSTSelfBilled.MaxLength = 1
            Me.columnDocumentGSTSelfBilledApprovalNumber.Caption = "RMCD Approval Number (Self-Billed)"
            Me.columnDocumentGSTSelfBilledApprovalNumber.MaxLength = 30
            ' The job and department IDs and their descriptions are all required.
            Me.columnAcAccountJobID.AllowDBNull = false
            Me.columnAcAccountJobID.Caption = "Account Job ID"
            Me.columnAcAccountJobID.MaxLength = 20
            Me.columnAcAccountDepartmentID.AllowDBNull = false
            Me.columnAcAccountDepartmentID.Caption = "Account Department ID"
            Me.columnAcAccountDepartmentID.MaxLength = 20
            Me.columnAcAccountJobDesc.AllowDBNull = false
            Me.columnAcAccountJobDesc.Caption = "Account Job Description"
            Me.columnAcAccountJobDesc.MaxLength = 100
            Me.columnAcAccountDepartmentDesc.AllowDBNull = false
            Me.columnAcAccountDepartmentDesc.Caption = "Account Department Description"
            Me.columnAcAccountDepartmentDesc.MaxLength = 100
            ' The adjustment and system GST amounts are required, in both the document currency
            ' and the local currency, and have no defaults.
            Me.columnDocumentItemGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentItemGSTAdjustmentAmount.Caption = "Total Tax Adjustment Amount"
            Me.columnDocumentItemLocalGSTAdjustmentAmount.AllowDBNull = false
            Me.columnDocumentItemLocalGSTAdjustmentAmount.Caption = "Local Total Tax Adjustment Amount"
            Me.columnDocumentItemGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentItemGSTSystemAmount.Caption = "Total Item Tax System Amount"
            Me.columnDocumentItemLocalGSTSystemAmount.AllowDBNull = false
            Me.columnDocumentItemLocalGSTSystemAmount.Caption = "Local Total Item Tax System Amount"
            ' The document discount tax code accepts DBNull and has no length limit, even though
            ' the discount columns after it are required.
            Me.columnAcTaxIDDocumentDiscount.Caption = "Tax Code (Document Discount)"
            ' This required flag has no MaxLength, unlike the other flags in the table, so the
            ' table accepts values longer than one character here.
            Me.columnDocumentDiscountIsGSTInclusive.AllowDBNull = false
            Me.columnDocumentDiscountIsGSTInclusive.Caption = "Document Discount Inclusive Tax"
            ' No range check is applied to the percent. Any decimal value is accepted, including a
            ' negative one.
            Me.columnDocumentDiscountGSTPercent.AllowDBNull = false
            Me.columnDocumentDiscountGSTPercent.Caption = "Tax Percent (Doument Discount)"
            ' The document discount amounts with and without GST, in both currencies, are required
            ' and have no defaults.
            Me.columnDocumentDiscountAmountWithGST.AllowDBNull = false
            Me.columnDocumentDiscountAmountWithGST.Caption = "Document Discount Amount (With Tax)"
            Me.columnDocumentDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnDocumentDiscountAmountWithoutGST.Caption = "Document Discount Amount (Without Tax)"
            Me.columnDocumentLocalDiscountAmountWithGST.AllowDBNull = false
            Me.columnDocumentLocalDiscountAmountWithGST.Caption = "Document Local Discount Amount (With Tax)"
            Me.columnDocumentLocalDiscountAmountWithoutGST.AllowDBNull = false
            Me.columnDocumentLocalDiscountAmountWithoutGST.Caption = "Document Local Discount Amount (Without Tax)"
            ' The GST on the document discount and the document GST totals are required, in both
            ' currencies.
            Me.columnDocumentDiscountGSTAmount.AllowDBNull = false
            Me.columnDocumentDiscountGSTAmount.Caption = "Document Discount (Tax Amount)"
            Me.columnDocumentLocalDiscountGSTAmount.AllowDBNull = false
            Me.columnDocumentLocalDiscountGSTAmount.Caption = "Document Discount (Local Tax Amount)"
            Me.columnDocumentTotalGSTAmount.AllowDBNull = false
            Me.columnDocumentTotalGSTAmount.Caption = "Total Tax Amount"
            Me.columnDocumentTotalLocalGSTAmount.AllowDBNull = false
            Me.columnDocumentTotalLocalGSTAmount.Caption = "Total Tax Amount (Local)"
            ' The account number and description for GST on discount are required, with limits of
            ' 20 and 100 characters.
            Me.columnAccountNoGSTForDiscount.AllowDBNull = false
            Me.columnAccountNoGSTForDiscount.Caption = "Account Number (Tax Input for Discount)"
            Me.columnAccountNoGSTForDiscount.MaxLength = 20
            Me.columnAccountDescGSTForDiscount.AllowDBNull = false
            Me.columnAccountDescGSTForDiscount.Caption = "Account Description (Tax Input for Discount)"
            Me.columnAccountDescGSTForDiscount.MaxLength = 100
            ' IsDeferredGST is required but has no MaxLength or default, so any string length is
            ' accepted and the flag must be set explicitly.
            Me.columnIsDeferredGST.AllowDBNull = false
            Me.columnIsDeferredGST.Caption = "Is Deferred GST"
            ' The GST date is a separate required date with no default. Setting the document date
            ' does not fill it in.
            Me.columnGSTDocumentDate.AllowDBNull = false
            Me.columnGSTDocumentDate.Caption = "GST Date"
            ' The local paid and balance amounts are required and default to 0. The currency
            ' versions below also default to 0 but accept DBNull, so code reading them must handle
            ' DBNull.
            Me.columnDocumentLocalMatchAmount.AllowDBNull = false
            Me.columnDocumentLocalMatchAmount.Caption = "Paid Amount (Local)"
            ' A DefaultValue is filled in when NewRow creates a row. A required column with a
            ' default therefore passes the null check even if the caller never sets it. The
            ' default does not replace a DBNull that is assigned later, and it does not change
            ' rows already in the table. The value is converted with CType to Decimal so that it
            ' matches the column's type exactly.
            Me.columnDocumentLocalMatchAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentLocalBalanceAmount.AllowDBNull = false
            Me.columnDocumentLocalBalanceAmount.Caption = "Balance Amount (Local)"
            Me.columnDocumentLocalBalanceAmount.DefaultValue = CType(0,Decimal)
            ' This column defaults to 0 but is nullable, unlike its local counterpart above.
            Me.columnDocumentCurrencyMatchAmount.Caption = "Paid Amount"
            Me.columnDocumentCurrencyMatchAmount.DefaultValue = CType(0,Decimal)
            Me.columnDocumentCurrencyBalanceAmount.Caption = "Balance Amount"
            Me.columnDocumentCurrencyBalanceAmount.DefaultValue = CType(0,Decimal)
            ' The purchase group is required but has no MaxLength.
            Me.columnAcPurchaseGroupMID.AllowDBNull = false
            Me.columnAcPurchaseGroupMID.Caption = "Purchase Group"
            ' Both SRCA_C adjustment amounts are required and default to 0, so new rows pass the
            ' null check without setting them.
            Me.columnDocumentItemGSTAdjustmentAmount_SRCA_C.AllowDBNull = false
            Me.columnDocumentItemGSTAdjustmentAmount_SRCA_C.Caption = "Total Tax Adjustment Amount (SRCA-C)"
            Me.columnDocumentItemGSTAdjustmentAmount_SRCA_C.DefaultValue = CType(0,Decimal)
            Me.columnDocumentItemLocalGSTAdjustmentAmount_SRCA_C.AllowDBNull = false
            Me.columnDocumentItemLocalGSTAdjustmentAmount_SRCA_C.Caption = "Local Total Tax Adjustment Amount (SRCA-C)"
            Me.columnDocumentItemLocalGSTAdjustmentAmount_SRCA_C.DefaultValue = CType(0,Decimal)
            ' The SST exemption certificate number is optional and limited to 30 characters.
            Me.columnSSTExemptionCertNumber.Caption = "SST Exemption Cert Number"
            Me.columnSSTExemptionCertNumber.MaxLength = 30
            ' The SLT and SVT flags are required one-character values with no default.
            Me.columnIsEnableSLT.AllowDBNull = false
            Me.columnIsEnableSLT.Caption = "Is Enable SLT"
            Me.columnIsEnableSLT.MaxLength = 1
            Me.columnIsEnableSVT.AllowDBNull = false
            Me.columnIsEnableSVT.Caption = "Is Enable SVT"
            Me.columnIsEnableSVT.MaxLength = 1
            ' The credit-control flags accept DBNull but start at "Y" for the two allow flags and
            ' "N" for the two exceed flags. A new row therefore starts out allowing both kinds of
            ' excess and flagged as not exceeding either.
            Me.columnIsAllowExceedCreditLimit.Caption = "Allowed Exceed Credit Limit"
            Me.columnIsAllowExceedCreditLimit.DefaultValue = CType("Y",String)
            Me.columnIsAllowExceedCreditLimit.MaxLength = 1
            Me.columnIsAllowExceedCreditTerm.Caption = "Allowed Exceed Credit Term"
            Me.columnIsAllowExceedCreditTerm.DefaultValue = CType("Y",String)
            Me.columnIsAllowExceedCreditTerm.MaxLength = 1
            ' The credit limit and outstanding amount both default to 0. The table does not
            ' compare them.
            Me.columnLocalCreditLimit.Caption = "Local Credit Limit"
            Me.columnLocalCreditLimit.DefaultValue = CType(0,Decimal)
            Me.columnLocalBalanceAmount.Caption = "Local Outstanding Amount"
            Me.columnLocalBalanceAmount.DefaultValue = CType(0,Decimal)
            ' The longest outstanding date has no default and stays DBNull unless set. The day
            ' count below defaults to 0, so the two can disagree on a new row.
            Me.columnLongestOutstandingDate.Caption = "Longest Outstanding Date"
            Me.columnLongestOustandingDays.Caption = "Longest Oustanding Days"
            Me.columnLongestOustandingDays.DefaultValue = CType(0,Integer)
            Me.columnIsExceedCreditTerm.Caption = "Exceed Credit Term"
            Me.columnIsExceedCreditTerm.DefaultValue = CType("N",String)
            Me.columnIsExceedCreditTerm.MaxLength = 1
            Me.columnIsExceedCreditLimit.Caption = "Exceed Credit Limit"
            Me.columnIsExceedCreditLimit.DefaultValue = CType("N",String)
            Me.columnIsExceedCreditLimit.MaxLength = 1
            ' TermDays defaults to 0. The table does not link it to AcTermID.
            Me.columnTermDays.Caption = "Term Days"
            Me.columnTermDays.DefaultValue = CType(0,Integer)
            ' The e-invoice switch is required and defaults to "N", so a new row starts with
            ' e-invoicing off.
            Me.columnIsEnableEInvoiceMYS.AllowDBNull = false
            Me.columnIsEnableEInvoiceMYS.Caption = "Enabled E-Invoice"
            Me.columnIsEnableEInvoiceMYS.DefaultValue = CType("N",String)
            Me.columnIsEnableEInvoiceMYS.MaxLength = 1
            ' The flow ID is required and defaults to "Open". That value is within the
            ' 100-character limit. The overall flow ID further down uses the same default.
            Me.columnAcEInvoiceDocumentFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentFlowID.Caption = "Document Flow ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentFlowID.DefaultValue = CType("Open",String)
            Me.columnAcEInvoiceDocumentFlowID.MaxLength = 100
            ' Both status IDs accept DBNull, have no default, and are limited to 40 characters.
            Me.columnAcEInvoiceDocumentStatusID.Caption = "Document Status ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentStatusID.MaxLength = 40
            Me.columnAcEInvoiceDocumentOverallStatusID.Caption = "Document Overall Status ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentOverallStatusID.MaxLength = 40
            ' Each eligible date window is stored as separate From and To columns that accept
            ' DBNull. Nothing in the table checks that From is on or before To.
            Me.columnConsolidatedEInvoiceEligibleSubmitDateFrom.Caption = "Consolidated E-Invoice Eligible Submit Date From"
            Me.columnConsolidatedEInvoiceEligibleSubmitDateTo.Caption = "Consolidated E-Invoice Eligible Submit Date To"
            Me.columnConsolidatedEInvoiceScheduledSubmitDate.Caption = "Consolidated E-Invoice Eligible Submit Date"
            Me.columnEInvoiceEligibleSubmitDateFrom.Caption = "E-Invoice Eligible Submit Date From"
            Me.columnEInvoiceEligibleSubmitDateTo.Caption = "E-Invoice Eligible Submit Date To"
            Me.columnEInvoiceEligibleScheduledSubmitDate.Caption = "E-Invoice Eligible Submit Date"
            Me.columnEInvoiceEligibleRequestRejectDateFrom.Caption = "E-Invoice Eligible Request Reject Date From"
            Me.columnEInvoiceEligibleRequestRejectDateTo.Caption = "E-Invoice Eligible Request Reject Date To"
            Me.columnEInvoiceEligibleCancelDateFrom.Caption = "E-Invoice Eligible Cancel Date From"
            Me.columnEInvoiceEligibleCancelDateTo.Caption = "E-Invoice Eligible Cancel Date To"
            ' The consolidated flag defaults to "N". The consolidated document number below is
            ' optional and limited to 50 characters.
            Me.columnIsConsolidatedEInvoice.Caption = "Is Consolidated E-Invoice"
            Me.columnIsConsolidatedEInvoice.DefaultValue = CType("N",String)
            Me.columnIsConsolidatedEInvoice.MaxLength = 1
            Me.columnEInvoiceDocumentNumber_Consolidated.Caption = "Document Number (Consolidated) (E-Invoice)"
            Me.columnEInvoiceDocumentNumber_Consolidated.MaxLength = 50
            ' No MaxLength is set on the supplier registration name, so the table does not limit
            ' its length. The buyer registration name on the next line is limited to 300
            ' characters.
            Me.columnEInvoiceRegName_Supplier.Caption = "Supplier Registration Name (F1) (E-Invoice)"
            Me.columnEInvoiceRegName_Buyer.Caption = "Buyer Registration Name (F2) (E-Invoice)"
            Me.columnEInvoiceRegName_Buyer.MaxLength = 300
            ' The TIN and registration number columns, for supplier, buyer and shipping recipient
            ' alike, are each limited to 40 characters.
            Me.columnEInvoiceRegTIN_Supplier.Caption = "Supplier TIN (F3) (E-Invoice)"
            Me.columnEInvoiceRegTIN_Supplier.MaxLength = 40
            Me.columnEInvoiceRegNumber_Supplier.Caption = "Supplier Registration Number (F4) (E-Invoice)"
            Me.columnEInvoiceRegNumber_Supplier.MaxLength = 40
            Me.columnEInvoiceSupplierRegType.Caption = "Supplier Registration Number Type (F4) (E-Invoice)"
            ' The registration type defaults to "BRN". The buyer and shipping recipient type
            ' columns use the same default and the same 20-character limit.
            Me.columnEInvoiceSupplierRegType.DefaultValue = CType("BRN",String)
            Me.columnEInvoiceSupplierRegType.MaxLength = 20
            ' The SST and tourism tax numbers are optional and limited to 40 characters.
            Me.columnEInvoiceRegSSTNumber_Supplier.Caption = "Supplier SST Number (F5) (E-Invoice)"
            Me.columnEInvoiceRegSSTNumber_Supplier.MaxLength = 40
            Me.columnEInvoiceRegTourismTaxRegNumber_Supplier.Caption = "Supplier Tourism Tax Number (F6) (E-Invoice)"
            Me.columnEInvoiceRegTourismTaxRegNumber_Supplier.MaxLength = 40
            ' Both email columns allow up to 320 characters, and the business activity description
            ' has the same limit.
            Me.columnEInvoiceRegEmail_Supplier.Caption = "Supplier Email (F7) (E-Invoice)"
            Me.columnEInvoiceRegEmail_Supplier.MaxLength = 320
            Me.columnAcEInvoiceSupplierMSICID_Supplier.Caption = "Supplier MSIC ID (F8) (E-Invoice)"
            ' The MSIC ID is limited to 5 characters.
            Me.columnAcEInvoiceSupplierMSICID_Supplier.MaxLength = 5
            Me.columnEInvoiceRegBusinessActivityDescription_Supplier.Caption = "Supplier Business Activity Description (F9) (E-Invoice)"
            Me.columnEInvoiceRegBusinessActivityDescription_Supplier.MaxLength = 320
            Me.columnEInvoiceRegTIN_Buyer.Caption = "Buyer TIN (F10) (E-Invoice)"
            Me.columnEInvoiceRegTIN_Buyer.MaxLength = 40
            Me.columnEInvoiceRegNumber_Buyer.Caption = "Buyer Registration Number (F11) (E-Invoice)"
            Me.columnEInvoiceRegNumber_Buyer.MaxLength = 40
            Me.columnEInvoiceBuyerRegType.Caption = "Buyer Registration Number Type (F11) (E-Invoice)"
            Me.columnEInvoiceBuyerRegType.DefaultValue = CType("BRN",String)
            Me.columnEInvoiceBuyerRegType.MaxLength = 20
            Me.columnEInvoiceRegSSTNumber_Buyer.Caption = "Buyer SST Number (F12) (E-Invoice)"
            Me.columnEInvoiceRegSSTNumber_Buyer.MaxLength = 40
            Me.columnEInvoiceRegEmail_Buyer.Caption = "Buyer Email (F13) (E-Invoice)"
            Me.columnEInvoiceRegEmail_Buyer.MaxLength = 320
            ' Each address line is limited to 150 characters, and the postal zone and city to 50.
            ' The supplier, buyer and shipping recipient addresses all follow this pattern.
            Me.columnEInvoiceAddressLine0_Supplier.Caption = "Supplier Address Line 0 (F14) (E-Invoice)"
            Me.columnEInvoiceAddressLine0_Supplier.MaxLength = 150
            Me.columnEInvoiceAddressLine1_Supplier.Caption = "Supplier Address Line 1 (F14) (E-Invoice)"
            Me.columnEInvoiceAddressLine1_Supplier.MaxLength = 150
            Me.columnEInvoiceAddressLine2_Supplier.Caption = "Supplier Address Line 2 (F14) (E-Invoice)"
            Me.columnEInvoiceAddressLine2_Supplier.MaxLength = 150
            Me.columnEInvoiceAddressPostalZone_Supplier.Caption = "Supplier Address Postal Zone (F14) (E-Invoice)"
            Me.columnEInvoiceAddressPostalZone_Supplier.MaxLength = 50
            Me.columnEInvoiceAddressCityName_Supplier.Caption = "Supplier Address City Name (F14) (E-Invoice)"
            Me.columnEInvoiceAddressCityName_Supplier.MaxLength = 50
            ' State and country IDs are limited to 20 characters. Their descriptions, further
            ' down, allow 100.
            Me.columnAcEInvoiceAddressStateID_Supplier.Caption = "Supplier Address State ID (F14) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateID_Supplier.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID_Supplier.Caption = "Supplier Address Country ID (F14) (E-Invoice)"
            Me.columnAcEInvoiceAddressCountryID_Supplier.MaxLength = 20
            Me.columnEInvoiceAddressLine0_Buyer.Caption = "Buyer Address Line 0 (F15) (E-Invoice)"
            Me.columnEInvoiceAddressLine0_Buyer.MaxLength = 150
            Me.columnEInvoiceAddressLine1_Buyer.Caption = "Buyer Address Line 1 (F15) (E-Invoice)"
            Me.columnEInvoiceAddressLine1_Buyer.MaxLength = 150
            Me.columnEInvoiceAddressLine2_Buyer.Caption = "Buyer Address Line 2 (F15) (E-Invoice)"
            Me.columnEInvoiceAddressLine2_Buyer.MaxLength = 150
            Me.columnEInvoiceAddressPostalZone_Buyer.Caption = "Buyer Address Postal Zone (F15) (E-Invoice)"
            Me.columnEInvoiceAddressPostalZone_Buyer.MaxLength = 50
            Me.columnEInvoiceAddressCityName_Buyer.Caption = "Buyer Address City Name (F15) (E-Invoice)"
            Me.columnEInvoiceAddressCityName_Buyer.MaxLength = 50
            Me.columnAcEInvoiceAddressStateID_Buyer.Caption = "Buyer Address State ID (F15) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateID_Buyer.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID_Buyer.Caption = "Buyer Address Country ID (F15) (E-Invoice)"
            Me.columnAcEInvoiceAddressCountryID_Buyer.MaxLength = 20
            ' The contact numbers are limited to 20 characters.
            Me.columnEInvoiceRegContactNumber_Supplier.Caption = "Supplier Contact Number (F16) (E-Invoice)"
            Me.columnEInvoiceRegContactNumber_Supplier.MaxLength = 20
            Me.columnEInvoiceRegContactNumber_Buyer.Caption = "Buyer Contact Number (F17) (E-Invoice)"
            Me.columnEInvoiceRegContactNumber_Buyer.MaxLength = 20
            ' The version, document type ID and e-invoice number allow 20, 20 and 50 characters.
            Me.columnEInvoiceVersion.Caption = "E-Invoice Version (F18) (E-Invoice)"
            Me.columnEInvoiceVersion.MaxLength = 20
            Me.columnAcEInvoiceDocumentTypeID.Caption = "E-Invoice Type ID (F19) (E-Invoice)"
            Me.columnAcEInvoiceDocumentTypeID.MaxLength = 20
            Me.columnEInvoiceDocumentNumber.Caption = "E-Invoice Code / Number (F20) (E-Invoice)"
            Me.columnEInvoiceDocumentNumber.MaxLength = 50
            ' The original validation UUID is limited to 40 characters. The cancel reason allows
            ' up to 300.
            Me.columnEInvoiceValidationUUID_Original.Caption = "Original E-Invoice Validated UUID (F21) (E-Invoice)"
            Me.columnEInvoiceValidationUUID_Original.MaxLength = 40
            Me.columnEInvoiceCancelReason.Caption = "Cancel Reason (F21) (E-Invoice)"
            Me.columnEInvoiceCancelReason.MaxLength = 300
            ' The e-invoice date and the date-and-time are kept as two separate columns. Nothing
            ' in the table keeps them in step.
            Me.columnEInvoiceDate.Caption = "E-Invoice Date (F22) (E-Invoice)"
            ' The doubled ampersand is stored as two characters in the caption string. Where a
            ' control treats & as an access-key marker, it shows as a single "&". Anywhere else
            ' that reads Caption as plain text, both ampersands appear.
            Me.columnEInvoiceDateTime.Caption = "E-Invoice Date && Time (F22) (E-Invoice)"
            ' The digital signature has no MaxLength, so the table does not limit its length.
            Me.columnEInvoiceIssuerDigitalSignature.Caption = "Issuer Digital Signature (F23) (E-Invoice)"
            Me.columnAcEInvoiceCurrencyID.Caption = "Currency ID (F24) (E-Invoice)"
            Me.columnAcEInvoiceCurrencyID.MaxLength = 5
            ' Unlike CurrencyRate, this rate is required but also defaults to 0. A new row passes
            ' the null check with a rate of 0 unless the caller sets a real one.
            Me.columnEInvoiceCurrencyRate.AllowDBNull = false
            Me.columnEInvoiceCurrencyRate.Caption = "Currency Rate (F25) (E-Invoice)"
            Me.columnEInvoiceCurrencyRate.DefaultValue = CType(0,Decimal)
            ' The billing frequency ID is limited to 20 characters. The billing period dates
            ' accept DBNull and are not checked against each other.
            Me.columnAcEInvoiceBillingFrequencyID.Caption = "Billing Frequency ID (F26) (E-Invoice)"
            Me.columnAcEInvoiceBillingFrequencyID.MaxLength = 20
            Me.columnEInvoiceBillingPeriodStartDate.Caption = "Billing Period Start Date (F27) (E-Invoice)"
            Me.columnEInvoiceBillingPeriodEndDate.Caption = "Billing Period End Date (F27) (E-Invoice)"
            ' The invoice-level tax type ID is optional and limited to 20 characters.
            Me.columnAcEInvoiceItemTaxTypeID_Document.Caption = "Tax Type ID (Invoice Level) (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeID_Document.MaxLength = 20
            ' The invoice-level tax amounts, taxable amounts and exempted amounts are required and
            ' default to 0.
            Me.columnEInvoiceDocumentTaxAmountPerTaxType.AllowDBNull = false
            Me.columnEInvoiceDocumentTaxAmountPerTaxType.Caption = "Tax Amount of Tax Type (Invoice Level) (F33) (E-Invoice)"
            Me.columnEInvoiceDocumentTaxAmountPerTaxType.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType.AllowDBNull = false
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType.Caption = "Taxable Amount of Tax Type (Invoice Level) (F42) (E-Invoice)"
            Me.columnEInvoiceDocumentTotalTaxableAmountPerTaxType.DefaultValue = CType(0,Decimal)
            ' The tax exemption details are optional and limited to 300 characters.
            Me.columnEInvoiceDocumentTaxExemptionDetails.Caption = "Tax Exemption Details (Invoice Level) (F34) (E-Invoice)"
            Me.columnEInvoiceDocumentTaxExemptionDetails.MaxLength = 300
            Me.columnEInvoiceDocumentAmountExemptedFromTax.AllowDBNull = false
            Me.columnEInvoiceDocumentAmountExemptedFromTax.Caption = "Amount Exemption from Tax (Invoice Level) (F35) (E-Invoice)"
            Me.columnEInvoiceDocumentAmountExemptedFromTax.DefaultValue = CType(0,Decimal)
            ' The e-invoice totals here are required and default to 0. The table does not check
            ' that the including-tax total equals the excluding-tax total plus the tax.
            Me.columnEInvoiceTotalExcludingTax.AllowDBNull = false
            Me.columnEInvoiceTotalExcludingTax.Caption = "Total Excluding Tax (F37) (E-Invoice)"
            Me.columnEInvoiceTotalExcludingTax.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceTotalIncludingTax.AllowDBNull = false
            Me.columnEInvoiceTotalIncludingTax.Caption = "Total Including Tax (F38) (E-Invoice)"
            Me.columnEInvoiceTotalIncludingTax.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceTotalNetAmount.AllowDBNull = false
            Me.columnEInvoiceTotalNetAmount.Caption = "Total Net Amount (F39) (E-Invoice)"
            Me.columnEInvoiceTotalNetAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceTotalDiscountValue.AllowDBNull = false
            Me.columnEInvoiceTotalDiscountValue.Caption = "Total Discount Value (F46 Total of Item and Invoice Level) (E-Invoice)"
            Me.columnEInvoiceTotalDiscountValue.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceTotalFeeChargeAmount.AllowDBNull = false
            Me.columnEInvoiceTotalFeeChargeAmount.Caption = "Total Fee Charge Amount (F48 Total of Item and Invoice Level) (E-Invoice)"
            Me.columnEInvoiceTotalFeeChargeAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceTotalTaxAmount.AllowDBNull = false
            Me.columnEInvoiceTotalTaxAmount.Caption = "Total Tax Amount (F33 Total of Items and Invoice Level) (E-Invoice)"
            Me.columnEInvoiceTotalTaxAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceTotalPayableAmount.AllowDBNull = false
            Me.columnEInvoiceTotalPayableAmount.Caption = "Total Payable Amount (F40) (E-Invoice)"
            Me.columnEInvoiceTotalPayableAmount.DefaultValue = CType(0,Decimal)
            ' The rounding amount is required but has no default, unlike the e-invoice totals just
            ' above it, which all default to 0. A new row must set it before it can be added.
            Me.columnEInvoiceRoundingAmount.AllowDBNull = false
            Me.columnEInvoiceRoundingAmount.Caption = "Rounding Amount (F41) (E-Invoice)"
            ' The payment mode ID is limited to 20 characters. The bank account number allows 150
            ' and the payment terms allow 300.
            Me.columnAcEInvoicePaymentModeID.Caption = "Payment Mode ID (F49) (E-Invoice)"
            Me.columnAcEInvoicePaymentModeID.MaxLength = 20
            Me.columnEInvoiceSupplierBankAccountNumber.Caption = "Supplier Bank Account Number (F50) (E-Invoice)"
            Me.columnEInvoiceSupplierBankAccountNumber.MaxLength = 150
            Me.columnEInvoicePaymentTerms.Caption = "Payment Terms (F51) (E-Invoice)"
            Me.columnEInvoicePaymentTerms.MaxLength = 300
            ' The prepayment amount is required and has no default. A row with no prepayment still
            ' needs an explicit value, such as 0. The prepayment date and reference beside it
            ' accept DBNull.
            Me.columnEInvoicePrePaymentAmount.AllowDBNull = false
            Me.columnEInvoicePrePaymentAmount.Caption = "PrePayment Amount (F52) (E-Invoice)"
            Me.columnEInvoicePrePaymentDate.Caption = "PrePayment Date (F53) (E-Invoice)"
            Me.columnEInvoicePrePaymentDateTime.Caption = "PrePayment Date && Time (F53) (E-Invoice)"
            Me.columnEInvoicePrePaymentReferenceNumber.Caption = "PrePayment Reference Number (F54) (E-Invoice)"
            Me.columnEInvoicePrePaymentReferenceNumber.MaxLength = 150
            Me.columnEInvoiceBillReferenceNumber.Caption = "Bill Reference Number (F55) (E-Invoice)"
            Me.columnEInvoiceBillReferenceNumber.MaxLength = 150
            ' The shipping recipient flag defaults to "N", and the billing-same-as-shipping flag
            ' defaults to "Y". Both are required single characters.
            Me.columnEInvoiceIsShippingRecipientApplicable.AllowDBNull = false
            Me.columnEInvoiceIsShippingRecipientApplicable.Caption = "Shipping Recipient Applicable (E-Invoice)"
            Me.columnEInvoiceIsShippingRecipientApplicable.DefaultValue = CType("N",String)
            Me.columnEInvoiceIsShippingRecipientApplicable.MaxLength = 1
            Me.columnEInvoiceIsBillingSameAsShipping.AllowDBNull = false
            Me.columnEInvoiceIsBillingSameAsShipping.Caption = "Billing Same as Shipping (E-Invoice)"
            Me.columnEInvoiceIsBillingSameAsShipping.DefaultValue = CType("Y",String)
            Me.columnEInvoiceIsBillingSameAsShipping.MaxLength = 1
            ' The shipping recipient name is limited to 300 characters.
            Me.columnEInvoiceShippingRecipientName.Caption = "Shipping Recipient Name (Appx 2-A F1) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientName.MaxLength = 300
            Me.columnEInvoiceShippingRecipientAddressLine0.Caption = "Shipping Recipient Address Line 0 (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressLine0.MaxLength = 150
            Me.columnEInvoiceShippingRecipientAddressLine1.Caption = "Shipping Recipient Address Line 1 (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressLine1.MaxLength = 150
            Me.columnEInvoiceShippingRecipientAddressLine2.Caption = "Shipping Recipient Address Line 2 (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressLine2.MaxLength = 150
            Me.columnEInvoiceShippingRecipientAddressPostalZone.Caption = "Shipping Recipient Address Postal Zone (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressPostalZone.MaxLength = 50
            Me.columnEInvoiceShippingRecipientAddressCityName.Caption = "Shipping Recipient Address City Name (Appx 2-A F2) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientAddressCityName.MaxLength = 50
            Me.columnAcEInvoiceAddressStateID_ShippingRecipient.Caption = "Shipping Recipient Address State ID (Appx 2-A F2) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateID_ShippingRecipient.MaxLength = 20
            Me.columnAcEInvoiceAddressCountryID_ShippingRecipient.Caption = "Shipping Recipient Address Country ID (Appx 2-A F2) (E-Invoice)"
            Me.columnAcEInvoiceAddressCountryID_ShippingRecipient.MaxLength = 20
            Me.columnEInvoiceShippingRecipientTIN.Caption = "Shipping Recipient TIN (Appx 2-A F3) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientTIN.MaxLength = 40
            Me.columnEInvoiceShippingRecipientRegNumber.Caption = "Shipping Recipient Registration Number (Appx 2-A F4) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientRegNumber.MaxLength = 40
            Me.columnEInvoiceShippingRecipientRegType.Caption = "Shipping Recipient Registration Number Type (Appx 2-A F4) (E-Invoice)"
            Me.columnEInvoiceShippingRecipientRegType.DefaultValue = CType("BRN",String)
            Me.columnEInvoiceShippingRecipientRegType.MaxLength = 20
            ' The customs form reference has no MaxLength, so the table does not limit its length.
            Me.columnEInvoiceCustomsFormReferenceNumber.Caption = "Reference Number of Custom (Appx 2-B F1) (E-Invoice)"
            Me.columnEInvoiceIncoterms.Caption = "Incoterms (Appx 2-B F2) (E-Invoice)"
            ' Incoterms values are limited to 3 characters.
            Me.columnEInvoiceIncoterms.MaxLength = 3
            ' The free trade agreement, certified exporter authorisation and Form No. 2 reference
            ' columns each allow up to 300 characters.
            Me.columnEInvoiceFreeTradeAgreement.Caption = "Free Trade Agreement (FTA) (Appx 2-C F2)"
            Me.columnEInvoiceFreeTradeAgreement.MaxLength = 300
            Me.columnEInvoiceAuthorisationNumberForCertifiedExporter.Caption = "Authorisation Number (Appx 2-C F3) (E-Invoice)"
            Me.columnEInvoiceAuthorisationNumberForCertifiedExporter.MaxLength = 300
            Me.columnEInvoiceCustomsFormNo2ReferenceNumber.Caption = "Form No. 2 Ref Number (Appx 2-C F4) (E-Invoice)"
            Me.columnEInvoiceCustomsFormNo2ReferenceNumber.MaxLength = 300
            ' The additional discount and additional fee amounts default to 0 but still accept
            ' DBNull.
            Me.columnEInvoiceAdditionalDiscountAmount.Caption = "Additional Discount Amount (Not in Guideline but in API) (E-Invoice)"
            Me.columnEInvoiceAdditionalDiscountAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceAdditionalFeeAmount.Caption = "Additional Fee Amount (Not in Guideline but in API) (E-Invoice)"
            Me.columnEInvoiceAdditionalFeeAmount.DefaultValue = CType(0,Decimal)
            ' The other-charges flag is required and defaults to "N". The amount defaults to 0 and
            ' accepts DBNull. The reason is limited to 300 characters.
            Me.columnEInvoiceOtherChargesIsEnabled.AllowDBNull = false
            Me.columnEInvoiceOtherChargesIsEnabled.Caption = "Other Charges Is Enabled (Appx 2-C F6) (E-Invoice)"
            Me.columnEInvoiceOtherChargesIsEnabled.DefaultValue = CType("N",String)
            Me.columnEInvoiceOtherChargesIsEnabled.MaxLength = 1
            Me.columnEInvoiceOtherChargesAmount.Caption = "Other Charges Amount (Appx 2-C F6) (E-Invoice)"
            Me.columnEInvoiceOtherChargesAmount.DefaultValue = CType(0,Decimal)
            Me.columnEInvoiceOtherChargesReason.Caption = "Other Charges Reason (Appx 2-C F6) (E-Invoice)"
            Me.columnEInvoiceOtherChargesReason.MaxLength = 300
            ' The submission and validation UUIDs are each limited to 40 characters.
            Me.columnEInvoiceSubmissionUUID.Caption = "Submission UUID (E-Invoice)"
            Me.columnEInvoiceSubmissionUUID.MaxLength = 40
            Me.columnEInvoiceValidationUUID.Caption = "Validation UUID (E-Invoice)"
            Me.columnEInvoiceValidationUUID.MaxLength = 40
            Me.columnEInvoiceValidationDateTime.Caption = "Validation Date && Time (E-Invoice)"
            Me.columnEInvoiceValidationDate.Caption = "Validation Date (E-Invoice)"
            ' The validation link has no length limit, and neither do the process log and the
            ' self-service URL below.
            Me.columnEInvoiceValidationLink.Caption = "Validation Link (E-Invoice)"
            ' The process stamp is required but defaults to 0. Unlike Stamp above, a new row
            ' passes the null check without it being set.
            Me.columnEInvoiceProcessStamp.AllowDBNull = false
            Me.columnEInvoiceProcessStamp.Caption = "Process Stamp (E-Invoice)"
            Me.columnEInvoiceProcessStamp.DefaultValue = CType(0,Integer)
            ' The process name allows 100 characters and the process user 40. The start and end
            ' times accept DBNull.
            Me.columnEInvoiceProcessName.Caption = "Process Name (E-Invoice)"
            Me.columnEInvoiceProcessName.MaxLength = 100
            Me.columnEInvoiceProcessBy.Caption = "Process By (E-Invoice)"
            Me.columnEInvoiceProcessBy.MaxLength = 40
            Me.columnEInvoiceProcessStartDate.Caption = "Process Start Time (E-Invoice)"
            Me.columnEInvoiceProcessEndDate.Caption = "Process End Time (E-Invoice)"
            Me.columnEInvoiceProcessLog.Caption = "Process Log (E-Invoice)"
            Me.columnEInvoiceTELBEBEXSelfServiceUrl.Caption = "Smart E-Invoice Platform Self Service Url (E-Invoice)"
            Me.columnAcEInvoiceDocumentOverallFlowID.AllowDBNull = false
            Me.columnAcEInvoiceDocumentOverallFlowID.Caption = "Document Overall Flow ID (E-Invoice)"
            Me.columnAcEInvoiceDocumentOverallFlowID.DefaultValue = CType("Open",String)
            Me.columnAcEInvoiceDocumentOverallFlowID.MaxLength = 100
            ' The state, document type, payment mode and tax type descriptions are each limited to
            ' 100 characters.
            Me.columnAcEInvoiceAddressStateDesc_Supplier.Caption = "Supplier Address State Description (F14) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc_Supplier.MaxLength = 100
            Me.columnAcEInvoiceAddressStateDesc_Buyer.Caption = "Buyer Address State Description (F15) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc_Buyer.MaxLength = 100
            Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient.Caption = "Shipping Recipient Address State Description (Appx 2-A F2) (E-Invoice)"
            Me.columnAcEInvoiceAddressStateDesc_ShippingRecipient.MaxLength = 100
            Me.columnAcEInvoiceDocumentTypeDesc.Caption = "Document Type Description (F19) (E-Invoice)"
            Me.columnAcEInvoiceDocumentTypeDesc.MaxLength = 100
            Me.columnAcEInvoicePaymentModeDesc.Caption = "Payment Mode Description (F49) (E-Invoice)"
            Me.columnAcEInvoicePaymentModeDesc.MaxLength = 100
            Me.columnAcEInvoiceItemTaxTypeDesc_Document.Caption = "Tax Type Description (Invoice Level) (F31) (E-Invoice)"
            Me.columnAcEInvoiceItemTaxTypeDesc_Document.MaxLength = 100
            ' The three match columns are each limited to 20 characters.
            Me.columnEInvoiceMatchType.Caption = "E-Invoice Match Type"
            Me.columnEInvoiceMatchType.MaxLength = 20
            Me.columnEInvoiceMatchDocumentNo.Caption = "E-Invoice Match Document No"
            Me.columnEInvoiceMatchDocumentNo.MaxLength = 20
            Me.columnEInvoiceMatchReferenceNumber.Caption = "E-Invoice Match Reference Number"
            Me.columnEInvoiceMatchReferenceNumber.MaxLength = 20
            ' The advance cost method is optional and limited to 20 characters. The two advance
            ' cost amounts below are required and have no default.
            Me.columnAdvanceCostCalculationMethod.Caption = "Advance Cost Calculation Method"
            Me.columnAdvanceCostCalculationMethod.MaxLength = 20
            Me.columnDocumentItemAdvanceCostAmount.AllowDBNull = false
            Me.columnDocumentItemAdvanceCostAmount.Caption = "Document Advance Cost Amount"
            Me.columnDocumentItemLocalAdvanceCostAmount.AllowDBNull = false
            Me.columnDocumentItemLocalAdvanceCostAmount.Caption = "Document Local Advance Cost Amount"
            ' The stock department ID is required and limited to 100 characters, which is wider
            ' than the 20 allowed for the other IDs in this table.
            Me.columnAcStockDepartmentID.AllowDBNull = false
            Me.columnAcStockDepartmentID.Caption = "Stock Department ID"
            Me.columnAcStockDepartmentID.MaxLength = 100
            ' The Peppol receiver ID is optional and limited to 50 characters.
            Me.columnEInvoicePeppolReceiverID.Caption = "Peppol Receiver ID (E-Invoice)"
            Me.columnEInvoicePeppolReceiverID.MaxLength = 50
            ' The Peppol columns from here down only get a MaxLength. They have no caption, so
            ' Caption returns the column name. They have no default and all accept DBNull.
            Me.columnAcPeppolTransactionMID.MaxLength = 40
            Me.columnPeppolStatus.MaxLength = 50
            Me.columnPeppolCustomizationID.MaxLength = 100
            Me.columnPeppolSenderID.MaxLength = 100
            ' The submission type is limited to 10 characters.
            Me.columnPeppolSubmissionType.MaxLength = 10
            Me.columnPeppolInvoiceReferenceID.MaxLength = 40
            ' The _Invoice and _Tax currency IDs allow 40 characters, more than the 5 allowed for
            ' AcCurrencyID.
            Me.columnAcEInvoiceCurrencyID_Invoice.MaxLength = 40
            Me.columnAcEInvoiceCurrencyID_Tax.MaxLength = 40
            Me.columnAcPeppolBillingFrequencyID.MaxLength = 40
            Me.columnPeppolPurchaseOrderReference.MaxLength = 100
            Me.columnPeppolSupplierBankAccountName.MaxLength = 200
            Me.columnPeppolFileSourceSystem.MaxLength = 100
            ' Each of the ten reserve fields allows up to 200 characters.
            Me.columnPeppolReserveField1.MaxLength = 200
            Me.columnPeppolReserveField2.MaxLength = 200
            Me.columnPeppolReserveField3.MaxLength = 200
            Me.columnPeppolReserveField4.MaxLength = 200
            Me.columnPeppolReserveField5.MaxLength = 200
            Me.columnPeppolReserveField6.MaxLength = 200
            Me.columnPeppolReserveField7.MaxLength = 200
            Me.columnPeppolReserveField8.MaxLength = 200
            Me.columnPeppolReserveField9.MaxLength = 200
            Me.columnPeppolReserveField10.MaxLength = 200
            ' The callback URL allows up to 500 characters.
            Me.columnPeppolSubmissionCallbackUrl.MaxLength = 500
            Me.columnAcPeppolTransactionDID.MaxLength = 40
            Me.columnPeppolOriginalInvoiceNo.MaxLength = 100
            Me.columnPeppolSellerItemName.MaxLength = 200
            Me.columnPeppolSellerItemID.MaxLength = 100
            Me.columnPeppolPurchaseOrderLineReference.MaxLength = 100
            ' IsSVDP is created and added after the primary key and after every other column's
            ' settings. Columns.Add always appends, so it still ends up last by ordinal, after
            ' EInvoiceItemTotalIncludingTax. Its settings below affect only this column. It
            ' accepts DBNull, and a new row starts with "N".
            Me.columnIsSVDP = New DataColumn("IsSVDP", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSVDP)
            Me.columnIsSVDP.Caption = "Is SVDP"
            Me.columnIsSVDP.DefaultValue = CType("N",String)
            ' The flag's one-character limit allows its "N" default.
            Me.columnIsSVDP.MaxLength = 1
        End Sub
        
    End Class
    
End Class

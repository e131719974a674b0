' Option Strict Off allows late binding and implicit narrowing conversions, while Option Explicit
' On still requires every variable to be declared. The code extends a typed DataSet with two
' nested table types. The first builds its own typed rows, re-raises each base DataTable row event
' as a typed event, and supplies an XML schema type while adding the dataset's schema to a schema
' set only when no byte-identical copy is already there. The second, named AcSupCreditNoteM, keeps
' one private DataColumn field per column and returns some of them through read-only properties.
' Its parameterless constructor sets the table name before running InitClass between BeginInit and
' EndInit.
Option Strict Off
Option Explicit On

Partial Public Class ims21220AcSupCreditNoteMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcSupCreditNoteFileDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteFileRow)
        
        ''' <summary>
        ''' Returns a new detached row carrying the table's columns and defaults. DataTable.NewRow
        ''' builds it through NewRowFromBuilder below, which is why the cast to
        ''' AcSupCreditNoteFileRow succeeds. The row is not in Rows until a caller adds it, so a row
        ''' that is created and then discarded leaves the table unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcSupCreditNoteFileRow() As AcSupCreditNoteFileRow
            Return CType(Me.NewRow,AcSupCreditNoteFileRow)
        End Function
        
        ''' <summary>
        ''' Factory hook the base DataTable calls when it creates a row, including through NewRow.
        ''' Returning the typed row here is what lets the other methods of this table cast e.Row and
        ''' other rows to AcSupCreditNoteFileRow without failing. The builder is handed straight to
        ''' the row constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcSupCreditNoteFileRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the concrete row type, which it relies on when it allocates typed
        ''' row arrays. It has to name the same type that NewRowFromBuilder creates, or arrays and
        ''' created rows would disagree in type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcSupCreditNoteFileRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so the untyped RowChanged event fires and the base work completes,
        ''' then raises the typed event with the same row and action. For example, adding a row
        ''' gives e.Action = DataRowAction.Add, and listeners of the typed event see that same Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed arguments wrap the same row object, cast to the typed row and not copied,
            ' so edits made in a handler act directly on the table's row.
            RaiseEvent AcSupCreditNoteFileRowChanged(Me, New AcSupCreditNoteFileRowChangeEvent(CType(e.Row,AcSupCreditNoteFileRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before a change is committed, so a handler can throw to cancel the change. Because
        ''' the base runs first, an exception thrown from an untyped RowChanging handler propagates
        ''' out before the typed event is raised at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcSupCreditNoteFileRowChanging(Me, New AcSupCreditNoteFileRowChangeEvent(CType(e.Row,AcSupCreditNoteFileRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted. A handler that reads column values from
        ''' this row needs the Original version, because the Current version of a deleted row is no
        ''' longer accessible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcSupCreditNoteFileRowDeleted(Me, New AcSupCreditNoteFileRowChangeEvent(CType(e.Row,AcSupCreditNoteFileRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion completes, so handlers can still read the row's current
        ''' values here. The order matches the other overrides: base event first, typed event
        ''' second.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcSupCreditNoteFileRowDeleting(Me, New AcSupCreditNoteFileRowChangeEvent(CType(e.Row,AcSupCreditNoteFileRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table instead of leaving it marked Deleted, so no
        ''' delete stays pending for a later update to a data source. Call the row's Delete method
        ''' when the removal has to be persisted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcSupCreditNoteFileRow(ByVal row As AcSupCreditNoteFileRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table in XML serialization, and makes
        ''' sure the set xs holds the dataset's schema. The returned complex type defines no
        ''' concrete elements. Its content is a sequence of two wildcards plus two fixed attributes
        ''' naming the dataset namespace and the table type; the actual column layout lives in the
        ''' dataset schema placed in xs. The same type object is returned on every path; only
        ''' whether xs changes differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The type and its sequence are built separately and linked at the end through
            ' type.Particle, once both wildcards have been added.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and its serializable
            ' schema; nothing else in this method uses it.
            Dim ds As ims21220AcSupCreditNoteMDM = New ims21220AcSupCreditNoteMDM()
            ' First wildcard: zero to unbounded elements from the XML Schema namespace, which
            ' makes room for inline schema elements ahead of the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value XmlSchemaParticle uses for an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content when a schema for it is known and
            ' otherwise accepts it unchecked.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one element from the diffgram namespace, because MinOccurs
            ' is 1 and MaxOccurs keeps its default of 1. This is where the diffgram carrying row
            ' data and row states goes.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Attributes with FixedValue only accept the stated value, so an instance can be
            ' checked against the dataset namespace and table type it claims to belong to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The table type name is a literal string, so renaming the class without editing this
            ' literal would leave the schema naming the old type.
            attribute2.FixedValue = "AcSupCreditNoteFileDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema's TargetNamespace is the key used to look for existing schemas in
            ' xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for that namespace, each one is compared byte for byte
            ' with this one, and a match means nothing needs to be added. Without this check,
            ' repeated calls would keep adding copies of the same schema to xs.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are created before the Try block so that the Finally block can
                ' close them on every exit path.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate is written into
                    ' s2 and compared against it.
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) yields every schema in the set with that target
                    ' namespace, so several candidates may be checked before one matches or the
                    ' list runs out.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes from an earlier, longer
                        ' candidate from trailing after the new one and spoiling the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths rule out a match without reading any bytes: a
                        ' 1200-byte s1 compared with a 1198-byte candidate skips straight to the
                        ' next schema.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound because writing left them at their ends,
                            ' where ReadByte would return -1 at once.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition itself advances both
                            ' streams one byte per test. If s1 is 1200 bytes and the first
                            ' difference is at index 36, the reads at that index move both streams
                            ' to position 37, the comparison fails, and the loop ends with
                            ' s1.Position at 37. If every byte matches, the loop ends when
                            ' s1.Position reaches 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the candidate equals this schema, so
                            ' the type is returned and xs is left untouched. The Finally block
                            ' still closes both streams on this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally releases the streams whether the method returns early,
                    ' falls through to add the schema, or throws while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace, or none of those schemas matched
            ' byte for byte. The dataset schema is added so that lax processing of the wildcard
            ' content can find it in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcSupCreditNoteMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSupCreditNoteMRow)
        
        ''' <summary>
        ''' The table class is marked Serializable and names GetTypedTableSchema as its XML schema
        ''' provider method. Each private field from here down holds a reference to one DataColumn
        ''' of the AcSupCreditNoteM table, and the read-only Column properties return these
        ''' references as they are. A field stays Nothing until it is assigned, so reading its
        ''' property before the columns are set up yields Nothing rather than a column.
        ''' </summary>
        Private columnIsSVDP As Global.System.Data.DataColumn
        
        Private columnAcSupCreditNoteMID As Global.System.Data.DataColumn
        
        Private columnAcSupplierID As Global.System.Data.DataColumn
        
        Private columnAcLocationID As Global.System.Data.DataColumn
        
        Private columnDocumentDate As Global.System.Data.DataColumn
        
        Private columnAcTermID As Global.System.Data.DataColumn
        
        Private columnSupplierCreditNoteNumber As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountType As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentFinalAmount As Global.System.Data.DataColumn
        
        Private columnAcCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTaxTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemTotalPrice As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalNetAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalCentBalance As Global.System.Data.DataColumn
        
        Private columnDocumentLocalFinalAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedAmount As Global.System.Data.DataColumn
        
        Private columnRefDocumentNo As Global.System.Data.DataColumn
        
        Private columnDocumentRemark As Global.System.Data.DataColumn
        
        Private columnExtraRemark1 As Global.System.Data.DataColumn
        
        Private columnExtraRemark2 As Global.System.Data.DataColumn
        
        Private columnExtraRemark3 As Global.System.Data.DataColumn
        
        Private columnExtraRemark4 As Global.System.Data.DataColumn
        
        Private columnDocumentNote As Global.System.Data.DataColumn
        
        Private columnIsCancel As Global.System.Data.DataColumn
        
        Private columnImportDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnCreateDate As Global.System.Data.DataColumn
        
        Private columnEditBy As Global.System.Data.DataColumn
        
        Private columnEditDate As Global.System.Data.DataColumn
        
        Private columnStamp As Global.System.Data.DataColumn
        
        Private columnAcSupplierName As Global.System.Data.DataColumn
        
        Private columnAcTermDesc As Global.System.Data.DataColumn
        
        Private columnAcLocationDesc As Global.System.Data.DataColumn
        
        Private columnAcCompanyID As Global.System.Data.DataColumn
        
        Private columnAcCompanyName As Global.System.Data.DataColumn
        
        Private columnIsEnableGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemTotalPriceWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotal As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemGrossTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalItemDiscountTotalWithoutGST As Global.System.Data.DataColumn
        
        Private columnAccountNoTrade As Global.System.Data.DataColumn
        
        Private columnAccountNoDiscount As Global.System.Data.DataColumn
        
        Private columnAccountNoTax As Global.System.Data.DataColumn
        
        Private columnAccountDescTrade As Global.System.Data.DataColumn
        
        Private columnAccountDescTax As Global.System.Data.DataColumn
        
        Private columnAccountDescDiscount As Global.System.Data.DataColumn
        
        Private columnAcAccountJobID As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentID As Global.System.Data.DataColumn
        
        Private columnAcAccountJobDesc As Global.System.Data.DataColumn
        
        Private columnAcAccountDepartmentDesc As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTAdjustmentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTAdjustmentAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemGSTSystemAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalGSTSystemAmount As Global.System.Data.DataColumn
        
        Private columnAcTaxIDDocumentDiscount As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountIsGSTInclusive As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountGSTPercent As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmountWithGST As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountAmountWithoutGST As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentLocalDiscountGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentTotalGSTAmount As Global.System.Data.DataColumn
        
        Private columnDocumentTotalLocalGSTAmount As Global.System.Data.DataColumn
        
        Private columnAccountNoGSTForDiscount As Global.System.Data.DataColumn
        
        Private columnAccountDescGSTForDiscount As Global.System.Data.DataColumn
        
        Private columnIsDeferredGST As Global.System.Data.DataColumn
        
        Private columnGSTDocumentDate As Global.System.Data.DataColumn
        
        Private columnDocumentItemCurrencyAppliedAmount As Global.System.Data.DataColumn
        
        Private columnDocumentUnappliedCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeLossAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemExchangeGainLossAmount As Global.System.Data.DataColumn
        
        Private columnAcPurchaseGroupMID As Global.System.Data.DataColumn
        
        Private columnAccountNoTradeBadDebt As Global.System.Data.DataColumn
        
        Private columnAccountDescTradeBadDebt As Global.System.Data.DataColumn
        
        Private columnSSTExemptionCertNumber As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnIsEnableEInvoiceMYS As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentStatusID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallStatusID As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceEligibleSubmitDateFrom As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceEligibleSubmitDateTo As Global.System.Data.DataColumn
        
        Private columnConsolidatedEInvoiceScheduledSubmitDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleSubmitDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleSubmitDateTo As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleScheduledSubmitDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleRequestRejectDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleRequestRejectDateTo As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleCancelDateFrom As Global.System.Data.DataColumn
        
        Private columnEInvoiceEligibleCancelDateTo As Global.System.Data.DataColumn
        
        Private columnIsConsolidatedEInvoice As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentNumber_Consolidated As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegName_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegName_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTIN_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceSupplierRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegSSTNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTourismTaxRegNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegEmail_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceSupplierMSICID_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegBusinessActivityDescription_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegTIN_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceBuyerRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegSSTNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegEmail_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine0_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine1_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine2_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressPostalZone_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressCityName_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine0_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine1_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressLine2_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressPostalZone_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceAddressCityName_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegContactNumber_Supplier As Global.System.Data.DataColumn
        
        Private columnEInvoiceRegContactNumber_Buyer As Global.System.Data.DataColumn
        
        Private columnEInvoiceVersion As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationUUID_Original As Global.System.Data.DataColumn
        
        Private columnEInvoiceCancelReason As Global.System.Data.DataColumn
        
        Private columnEInvoiceDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoiceIssuerDigitalSignature As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceCurrencyID As Global.System.Data.DataColumn
        
        Private columnEInvoiceCurrencyRate As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceBillingFrequencyID As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillingPeriodStartDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillingPeriodEndDate As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeID_Document As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTaxAmountPerTaxType As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTotalTaxableAmountPerTaxType As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentTaxExemptionDetails As Global.System.Data.DataColumn
        
        Private columnEInvoiceDocumentAmountExemptedFromTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalExcludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalIncludingTax As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalNetAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalDiscountValue As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalFeeChargeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalTaxAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceTotalPayableAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceRoundingAmount As Global.System.Data.DataColumn
        
        Private columnAcEInvoicePaymentModeID As Global.System.Data.DataColumn
        
        Private columnEInvoiceSupplierBankAccountNumber As Global.System.Data.DataColumn
        
        Private columnEInvoicePaymentTerms As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentAmount As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentDate As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoicePrePaymentReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceBillReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceIsShippingRecipientApplicable As Global.System.Data.DataColumn
        
        Private columnEInvoiceIsBillingSameAsShipping As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientName As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine0 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine1 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressLine2 As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressPostalZone As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientAddressCityName As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateID_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressCountryID_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientTIN As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientRegNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceShippingRecipientRegType As Global.System.Data.DataColumn
        
        Private columnEInvoiceCustomsFormReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceIncoterms As Global.System.Data.DataColumn
        
        Private columnEInvoiceFreeTradeAgreement As Global.System.Data.DataColumn
        
        Private columnEInvoiceAuthorisationNumberForCertifiedExporter As Global.System.Data.DataColumn
        
        Private columnEInvoiceCustomsFormNo2ReferenceNumber As Global.System.Data.DataColumn
        
        Private columnEInvoiceAdditionalDiscountAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceAdditionalFeeAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesIsEnabled As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesAmount As Global.System.Data.DataColumn
        
        Private columnEInvoiceOtherChargesReason As Global.System.Data.DataColumn
        
        Private columnEInvoiceSubmissionUUID As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationUUID As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationDateTime As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationLink As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessStamp As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessName As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessBy As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessStartDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessEndDate As Global.System.Data.DataColumn
        
        Private columnEInvoiceProcessLog As Global.System.Data.DataColumn
        
        Private columnEInvoiceTELBEBEXSelfServiceUrl As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentOverallFlowID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_Supplier As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_Buyer As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceAddressStateDesc_ShippingRecipient As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceDocumentTypeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoicePaymentModeDesc As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceItemTaxTypeDesc_Document As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchType As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchDocumentNo As Global.System.Data.DataColumn
        
        Private columnEInvoiceMatchReferenceNumber As Global.System.Data.DataColumn
        
        Private columnAdvanceCostCalculationMethod As Global.System.Data.DataColumn
        
        Private columnDocumentItemAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnDocumentItemLocalAdvanceCostAmount As Global.System.Data.DataColumn
        
        Private columnAcStockDepartmentID As Global.System.Data.DataColumn
        
        Private columnEInvoicePeppolReceiverID As Global.System.Data.DataColumn
        
        Private columnAcPeppolTransactionMID As Global.System.Data.DataColumn
        
        Private columnPeppolGalsaroSyncDateTime As Global.System.Data.DataColumn
        
        Private columnIsIncomingPeppolRequest As Global.System.Data.DataColumn
        
        Private columnPeppolStatus As Global.System.Data.DataColumn
        
        Private columnPeppolCustomizationID As Global.System.Data.DataColumn
        
        Private columnPeppolSenderID As Global.System.Data.DataColumn
        
        Private columnPeppolSubmissionType As Global.System.Data.DataColumn
        
        Private columnEInvoiceValidationQRImg As Global.System.Data.DataColumn
        
        Private columnPeppolPaymentTNC_Supplier As Global.System.Data.DataColumn
        
        Private columnPeppolInvoiceReferenceID As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceCurrencyID_Invoice As Global.System.Data.DataColumn
        
        Private columnAcEInvoiceCurrencyID_Tax As Global.System.Data.DataColumn
        
        Private columnPeppolInvoicePaymentDueDate As Global.System.Data.DataColumn
        
        Private columnAcPeppolBillingFrequencyID As Global.System.Data.DataColumn
        
        Private columnPeppolInvoiceNote As Global.System.Data.DataColumn
        
        Private columnPeppolPurchaseOrderReference As Global.System.Data.DataColumn
        
        Private columnPeppolSupplierBankAccountName As Global.System.Data.DataColumn
        
        Private columnPeppolOtherDetailsReason As Global.System.Data.DataColumn
        
        Private columnPeppolFileSourceSystem As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField1 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField2 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField3 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField4 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField5 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField6 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField7 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField8 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField9 As Global.System.Data.DataColumn
        
        Private columnPeppolReserveField10 As Global.System.Data.DataColumn
        
        Private columnPeppolSubmissionCallbackUrl As Global.System.Data.DataColumn
        
        Private columnAcPeppolTransactionDID As Global.System.Data.DataColumn
        
        Private columnPeppolOriginalInvoiceNo As Global.System.Data.DataColumn
        
        Private columnPeppolSellerItemName As Global.System.Data.DataColumn
        
        Private columnPeppolSellerItemID As Global.System.Data.DataColumn
        
        Private columnPeppolPurchaseOrderLineReference As Global.System.Data.DataColumn
        
        Private columnEInvoiceItemTotalIncludingTax As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Returns the field itself, so callers share the very DataColumn the table uses; changing
        ''' properties on the returned column, such as its caption or default value, changes the
        ''' table's column.
        ''' </summary>
        Public ReadOnly Property IsSVDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSVDP
            End Get
        End Property
        
        ''' <summary>
        ''' Parameterless constructor for a standalone table. It sets the table name, then runs
        ''' InitClass between BeginInit and EndInit so the table stays in its initialising state
        ''' until that setup is complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName also becomes the element name of each row when the table is written as
            ' XML, so changing it changes the XML this table reads and writes.
            Me.TableName = "AcSupCreditNoteM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table without copying its columns or rows.
        ''' table.DataSet must not be Nothing, because the comparisons below read properties of the
        ''' owning dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. When they are equal, the new table is not pinned to a copy and
            ' can take the value from whatever dataset it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, so two separate CultureInfo
            ' instances for the same culture, such as two for en-US, count as equal and nothing is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor rebuilds the table from info
        ''' first, and only then does InitVars run, so it works on the restored table rather than an
        ''' empty one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the stored AcSupCreditNoteMID column for code that needs the DataColumn object
        ''' itself, such as indexing a row with it, which avoids a lookup by column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupCreditNoteMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupCreditNoteMID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored AcSupplierID column. Indexing a row with this object, as in
        ''' row(table.AcSupplierIDColumn), reaches the value without a lookup by name; it is Nothing
        ''' until the field has been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcSupplierIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcSupplierID
            End Get
        End Property
        
    End Class
    
End Class

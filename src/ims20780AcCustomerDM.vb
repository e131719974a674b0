' Gives typed access to two kinds of rows held by a DataSet-derived class. Customer rows get a
' null test and a null-clear for each of their columns. Customer file rows get typed get/set
' properties. Each accessor reaches its column through a typed table reference kept in the row, so
' that reference must be set when the row is created, as the file row's constructor does right
' after the base constructor runs. A clear writes DBNull, after which the matching Is...Null test
' returns True. The String and Decimal getters convert the stored object at run time, while the
' attachment getter turns a failed cast into a StrongTypingException.
Option Strict Off
Option Explicit On

Partial Public Class ims20780AcCustomerDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCustomerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reports whether this row's EInvoiceRegNumber_ARMY value is DBNull by handing the
        ''' DataColumn object itself to DataRow.IsNull, so no lookup by column name happens.
        ''' DebuggerNonUserCodeAttribute marks this and every sibling accessor as non-user code, so
        ''' stepping under Just My Code passes over them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegNumber_ARMYNull() As Boolean
            ' IsNull reads the row's default version, which is the proposed value while an edit is
            ' open and the current value otherwise. On a deleted row it throws
            ' DeletedRowInaccessibleException instead of returning an answer.
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceRegNumber_ARMYColumn)
        End Function
        
        ''' <summary>
        ''' Clears the column by storing Convert.DBNull, which is the same object as DBNull.Value.
        ''' IsEInvoiceRegNumber_ARMYNull then returns True until some other value is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegNumber_ARMYNull()
            ' The indexer assignment is checked by the column. It throws NoNullAllowedException
            ' when AllowDBNull is False and ReadOnlyException for a read-only column, and in both
            ' cases the stored value is left as it was.
            Me(Me.tableAcCustomer.EInvoiceRegNumber_ARMYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here. A row holding an empty string in EInvoiceRegSSTNumber
        ''' makes this return False, so a caller that treats blank text as missing needs its own
        ''' extra check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegSSTNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceRegSSTNumberColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the row indexer, so the table raises ColumnChanging and then
        ''' ColumnChanged with DBNull as the proposed value. A ColumnChanging handler that throws
        ''' stops the clear before anything is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegSSTNumberNull()
            Me(Me.tableAcCustomer.EInvoiceRegSSTNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row made by NewRow and not yet added to the table can be tested and cleared as well,
        ''' because it already owns a record for these calls to read and write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegTourismTaxRegNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceRegTourismTaxRegNumberColumn)
        End Function
        
        ''' <summary>
        ''' On an Unchanged row outside an edit, the clear moves RowState to Modified, so the row
        ''' appears in GetChanges. On an Added row the state stays Added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegTourismTaxRegNumberNull()
            Me(Me.tableAcCustomer.EInvoiceRegTourismTaxRegNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegEmailNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceRegEmailColumn)
        End Function
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit the DBNull lands only in the proposed version. CancelEdit
        ''' drops it and brings back the earlier e-mail value, while EndEdit makes the clear
        ''' current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegEmailNull()
            Me(Me.tableAcCustomer.EInvoiceRegEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceSupplierMSICIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcEInvoiceSupplierMSICIDColumn)
        End Function
        
        ''' <summary>
        ''' If this column were part of the table's primary key, the clear would throw, because key
        ''' columns refuse DBNull. Otherwise it behaves like every other clear in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceSupplierMSICIDNull()
            ' After the clear, RejectChanges restores the value held before it. AcceptChanges
            ' instead makes DBNull the original value, after which RejectChanges can no longer
            ' bring the old one back.
            Me(Me.tableAcCustomer.AcEInvoiceSupplierMSICIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegBusinessActivityDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceRegBusinessActivityDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegBusinessActivityDescriptionNull()
            Me(Me.tableAcCustomer.EInvoiceRegBusinessActivityDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this test rather than comparing with Nothing. The cleared slot holds DBNull.Value,
        ''' not Nothing, so an Is Nothing check on the raw indexer value stays False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceRegContactNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceRegContactNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceRegContactNumberNull()
            Me(Me.tableAcCustomer.EInvoiceRegContactNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressLine0Null() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceAddressLine0Column)
        End Function
        
        ''' <summary>
        ''' Clearing several address columns takes one call per column. If a later call throws, the
        ''' earlier columns stay cleared unless the calls were wrapped in BeginEdit so that
        ''' CancelEdit can undo them all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressLine0Null()
            Me(Me.tableAcCustomer.EInvoiceAddressLine0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressLine1Null() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceAddressLine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressLine1Null()
            Me(Me.tableAcCustomer.EInvoiceAddressLine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceAddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressLine2Null()
            Me(Me.tableAcCustomer.EInvoiceAddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After this column is cleared, DataTable.Select with a filter such as
        ''' EInvoiceAddressPostalZone IS NULL finds the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressPostalZoneNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceAddressPostalZoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressPostalZoneNull()
            Me(Me.tableAcCustomer.EInvoiceAddressPostalZoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceAddressCityNameNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceAddressCityNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceAddressCityNameNull()
            Me(Me.tableAcCustomer.EInvoiceAddressCityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceAddressStateIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcEInvoiceAddressStateIDColumn)
        End Function
        
        ''' <summary>
        ''' The state ID and AcEInvoiceAddressStateDesc are separate columns. Clearing the ID leaves
        ''' the description untouched, so a caller resetting the state must clear both. The same
        ''' holds for the MSIC, vehicle model and mechanic pairs below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceAddressStateIDNull()
            Me(Me.tableAcCustomer.AcEInvoiceAddressStateIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceAddressCountryIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcEInvoiceAddressCountryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceAddressCountryIDNull()
            Me(Me.tableAcCustomer.AcEInvoiceAddressCountryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The TIN validation values sit in several separate columns. Clearing them as a group
        ''' inside BeginEdit/EndEdit still raises ColumnChanging and ColumnChanged for each column,
        ''' but holds RowChanging and RowChanged until EndEdit, so row-level handlers see one change
        ''' instead of one per column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceTINValidateDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceTINValidateDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceTINValidateDateTimeNull()
            Me(Me.tableAcCustomer.EInvoiceTINValidateDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceTINValidateByNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceTINValidateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceTINValidateByNull()
            Me(Me.tableAcCustomer.EInvoiceTINValidateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceTINValidateRequestBodyNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceTINValidateRequestBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceTINValidateRequestBodyNull()
            Me(Me.tableAcCustomer.EInvoiceTINValidateRequestBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceTINValidateResponseBodyNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceTINValidateResponseBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceTINValidateResponseBodyNull()
            Me(Me.tableAcCustomer.EInvoiceTINValidateResponseBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any Expression column in the table that refers to this column is recomputed once the
        ''' clear is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceTINValidateResponseStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceTINValidateResponseStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceTINValidateResponseStatusNull()
            Me(Me.tableAcCustomer.EInvoiceTINValidateResponseStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceTINValidateProcessLogNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoiceTINValidateProcessLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceTINValidateProcessLogNull()
            Me(Me.tableAcCustomer.EInvoiceTINValidateProcessLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing this description does not touch AcEInvoiceAddressStateID; each column keeps its
        ''' own value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceAddressStateDescNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcEInvoiceAddressStateDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceAddressStateDescNull()
            Me(Me.tableAcCustomer.AcEInvoiceAddressStateDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Leaves AcEInvoiceSupplierMSICID as it was, just as the ID clear leaves this description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceSupplierMSICDescNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcEInvoiceSupplierMSICDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceSupplierMSICDescNull()
            Me(Me.tableAcCustomer.AcEInvoiceSupplierMSICDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DataView whose RowFilter tests CustomerDiscountType re-evaluates the row after the
        ''' clear, so the row can drop out of the view or join it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCustomerDiscountTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.CustomerDiscountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCustomerDiscountTypeNull()
            Me(Me.tableAcCustomer.CustomerDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSMechanicIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcWSMechanicIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the mechanic ID. AcWSMechanicName keeps its text until
        ''' SetAcWSMechanicNameNull is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSMechanicIDNull()
            Me(Me.tableAcCustomer.AcWSMechanicIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSVehicleModelIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcWSVehicleModelIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSVehicleModelIDNull()
            Me(Me.tableAcCustomer.AcWSVehicleModelIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Neither this test nor its clear takes a lock. DataRow reads are only safe across threads
        ''' while no thread is writing, so a concurrent Set...Null needs outside synchronization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsChassisNoNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.ChassisNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetChassisNoNull()
            Me(Me.tableAcCustomer.ChassisNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEngineNoNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EngineNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEngineNoNull()
            Me(Me.tableAcCustomer.EngineNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' In a DataView sorted on Mileage, rows for which this returns True sort ahead of rows
        ''' with values when the order is ascending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMileageNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.MileageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMileageNull()
            Me(Me.tableAcCustomer.MileageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNextServiceDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.NextServiceDateColumn)
        End Function
        
        ''' <summary>
        ''' A cleared NextServiceDate also sorts first in an ascending DataView sort.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNextServiceDateNull()
            Me(Me.tableAcCustomer.NextServiceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegistrationDateNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.RegistrationDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegistrationDateNull()
            Me(Me.tableAcCustomer.RegistrationDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RoadExpiry and DrivingExpiry are tested and cleared independently. Clearing one date
        ''' never changes what the other's test returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRoadExpiryNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.RoadExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRoadExpiryNull()
            Me(Me.tableAcCustomer.RoadExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDrivingExpiryNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.DrivingExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDrivingExpiryNull()
            Me(Me.tableAcCustomer.DrivingExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSVehicleModelDescNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcWSVehicleModelDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSVehicleModelDescNull()
            Me(Me.tableAcCustomer.AcWSVehicleModelDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSMechanicNameNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcWSMechanicNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSMechanicNameNull()
            Me(Me.tableAcCustomer.AcWSMechanicNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A column holding DBNull is left out of the row's element when the DataSet is written
        ''' with WriteXml. So after this clear, EInvoicePeppolReceiverID disappears from that output
        ''' instead of appearing empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoicePeppolReceiverIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.EInvoicePeppolReceiverIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoicePeppolReceiverIDNull()
            Me(Me.tableAcCustomer.EInvoicePeppolReceiverIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcBuildingNull() As Boolean
            Return Me.IsNull(Me.tableAcCustomer.AcBuildingColumn)
        End Function
        
        ''' <summary>
        ''' Clearing a column that already holds DBNull raises no error when AllowDBNull permits it.
        ''' The assignment still passes through the same checks and column events as any other
        ''' write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcBuildingNull()
            Me(Me.tableAcCustomer.AcBuildingColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcCustomerFileRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Only code in the same assembly can call this constructor. The owning table passes in a
        ''' DataRowBuilder when it makes a row, which has no public constructor, so file rows come
        ''' from the table and are not created directly by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' This must run first. The base constructor attaches the row to its table, and only
            ' after that does Me.Table return the owner used on the next line.
            MyBase.New(rb)
            ' Keeps the owner typed as AcCustomerFileDataTable so every property below can reach
            ' its column objects. If the builder came from a table of another type, CType throws
            ' InvalidCastException here and no row is made.
            Me.tableAcCustomerFile = CType(Me.Table,AcCustomerFileDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerFileID() As String
            Get
                ' With Option Strict Off, CType from Object uses VB's run-time conversion. A
                ' stored String comes back as it is, but DBNull has no String conversion, so it
                ' throws InvalidCastException straight to the caller, without the
                ' StrongTypingException wrapping that FileAttachment adds.
                Return CType(Me(Me.tableAcCustomerFile.AcCustomerFileIDColumn),String)
            End Get
            Set
                ' The row indexer converts value to the column's DataType and enforces
                ' AllowDBNull, ReadOnly, MaxLength for text and any constraint on the column. A
                ' rejected value throws, and the old ID stays in place.
                Me(Me.tableAcCustomerFile.AcCustomerFileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerID() As String
            Get
                ' Reads the default version, so while an edit is open this returns the proposed
                ' AcCustomerID rather than the last committed one.
                Return CType(Me(Me.tableAcCustomerFile.AcCustomerIDColumn),String)
            End Get
            Set
                ' On a row already in the table, this raises the column events and marks an
                ' Unchanged row as Modified. Any relation or constraint on the column is checked
                ' at this point, not later.
                Me(Me.tableAcCustomerFile.AcCustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileDisplaySeq() As Decimal
            Get
                ' VB's run-time conversion turns the stored object into a Decimal: a boxed 3D
                ' comes back as 3, and a numeric string such as "2.5" would convert to 2.5. A
                ' DBNull throws InvalidCastException with no wrapping.
                Return CType(Me(Me.tableAcCustomerFile.FileDisplaySeqColumn),Decimal)
            End Get
            Set
                ' Nothing in this setter checks order or uniqueness, so two file rows may hold the
                ' same FileDisplaySeq unless a constraint on the column forbids it.
                Me(Me.tableAcCustomerFile.FileDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName() As String
            Get
                ' Returns the stored name unchanged. No path or extension check is made, so any
                ' string the column accepts, including an empty one, comes back as is.
                Return CType(Me(Me.tableAcCustomerFile.FileNameColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomerFile.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileDescription() As String
            Get
                ' An empty description is a valid non-null String and returns normally. Only a
                ' DBNull value makes this getter throw.
                Return CType(Me(Me.tableAcCustomerFile.FileDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableAcCustomerFile.FileDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileAttachment() As Byte()
            Get
                ' The cast is the only point where a DBNull attachment is detected: CType of
                ' DBNull to Byte() fails with InvalidCastException, which the Catch below reports
                ' more clearly.
                Try 
                    ' Any non-null byte array passes the cast, including a zero-length one, which
                    ' is therefore not treated as null.
                    Return CType(Me(Me.tableAcCustomerFile.FileAttachmentColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException with a fixed message that names the column
                    ' and table, keeping the original InvalidCastException as InnerException.
                    ' Other exceptions from the indexer, such as the one for a deleted row, are
                    ' not caught and pass through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileAttachment' in table 'AcCustomerFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the array through the row indexer. An empty array is a valid value that
                ' stays distinct from DBNull, so reading it back does not throw.
                Me(Me.tableAcCustomerFile.FileAttachmentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

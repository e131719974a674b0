Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ims21270AcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusInvoiceDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these members when only user code is
        ''' debugged. GeneratedCode marks them as output of the typed DataSet generator, which
        ''' rewrites this file from the schema. Extra row logic therefore belongs in a separate
        ''' partial file of this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSalesmanID02Null()
            ' Convert.DBNull is the same object as DBNull.Value. The write goes through the normal
            ' DataRow indexer, so it raises ColumnChanging and ColumnChanged and moves an
            ' Unchanged row to Modified. It throws NoNullAllowedException if the column does not
            ' allow DBNull. Inside BeginEdit it changes only the proposed version, and
            ' RejectChanges restores the old value like any other edit.
            Me(Me.tableAcCusInvoiceD.AcSalesmanID02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSalesmanCommissionAmount02Null() As Boolean
            ' DataRow.IsNull tests for DBNull only. A SalesmanCommissionAmount02 of 0 still counts
            ' as a value and returns False, so "no commission" and "zero commission" stay
            ' distinct. On a deleted row this throws DeletedRowInaccessibleException, because the
            ' current version no longer exists.
            Return Me.IsNull(Me.tableAcCusInvoiceD.SalesmanCommissionAmount02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSalesmanCommissionAmount02Null()
            ' Only SalesmanCommissionAmount02 is cleared here. AcSalesmanID02 and AcSalesmanName02
            ' keep whatever they held, so clearing the whole second-salesman set takes one call
            ' per column.
            Me(Me.tableAcCusInvoiceD.SalesmanCommissionAmount02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSalesmanNameNull() As Boolean
            ' A zero-length name is a value, not DBNull, so this returns False for it. Callers
            ' that treat blank and missing alike must test both.
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcSalesmanNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSalesmanNameNull()
            ' Clearing the name does not touch any salesman ID column. A row can end up with an ID
            ' and no name, or the reverse.
            Me(Me.tableAcCusInvoiceD.AcSalesmanNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSalesmanName02Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcSalesmanName02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSalesmanName02Null()
            Me(Me.tableAcCusInvoiceD.AcSalesmanName02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxTypeNull() As Boolean
            ' Returns True only when TaxType holds DBNull. Whatever value TaxType may hold
            ' otherwise, this check does not judge it.
            Return Me.IsNull(Me.tableAcCusInvoiceD.TaxTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxTypeNull()
            Me(Me.tableAcCusInvoiceD.TaxTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcTariffIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcTariffIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcTariffIDNull()
            ' Only AcTariffID is cleared. EInvoiceItemProductTariffCode is a separate column and
            ' is left as it was.
            Me(Me.tableAcCusInvoiceD.AcTariffIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDimensionHeightNull() As Boolean
            ' Each stock dimension (height, width, length) has its own null state. Any mix of set
            ' and unset dimensions can occur, so code that combines them must check each one.
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockDimensionHeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDimensionHeightNull()
            ' Only StockDimensionHeight is cleared. Width, length, weight, volume and
            ' AcStockUOMIDDimension are untouched.
            Me(Me.tableAcCusInvoiceD.StockDimensionHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDimensionWidthNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockDimensionWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDimensionWidthNull()
            Me(Me.tableAcCusInvoiceD.StockDimensionWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockDimensionLengthNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockDimensionLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockDimensionLengthNull()
            Me(Me.tableAcCusInvoiceD.StockDimensionLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockWeightNull() As Boolean
            ' StockWeight and its unit AcStockUOMIDWeight are separate columns, so a weight can be
            ' present while its unit is DBNull, and the other way round.
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockWeightNull()
            Me(Me.tableAcCusInvoiceD.StockWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDDimensionNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcStockUOMIDDimensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDDimensionNull()
            ' Clearing AcStockUOMIDDimension does not clear the dimension values themselves.
            Me(Me.tableAcCusInvoiceD.AcStockUOMIDDimensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDWeightNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcStockUOMIDWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDWeightNull()
            Me(Me.tableAcCusInvoiceD.AcStockUOMIDWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockExtraRemark1Null() As Boolean
            ' Each of the four StockExtraRemark columns is tested alone. This returns False for a
            ' remark holding zero-length text.
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockExtraRemark1Null()
            Me(Me.tableAcCusInvoiceD.StockExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockExtraRemark2Null()
            Me(Me.tableAcCusInvoiceD.StockExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockExtraRemark3Null()
            Me(Me.tableAcCusInvoiceD.StockExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockExtraRemark4Null()
            Me(Me.tableAcCusInvoiceD.StockExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceItemClassificationIDNull() As Boolean
            ' The e-invoice ID columns and their Desc columns are independent. Clearing
            ' AcEInvoiceItemClassificationID leaves AcEInvoiceItemClassificationDesc as it was,
            ' and the same holds for the tax type pair.
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceItemClassificationIDNull()
            ' Only the classification ID is cleared. Its description column and the other
            ' e-invoice fields keep their values.
            Me(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceItemTaxTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceItemTaxTypeIDNull()
            Me(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceItemTaxExemptionDetailsNull() As Boolean
            ' A zero-length text in EInvoiceItemTaxExemptionDetails is a value and makes this
            ' return False.
            Return Me.IsNull(Me.tableAcCusInvoiceD.EInvoiceItemTaxExemptionDetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceItemTaxExemptionDetailsNull()
            Me(Me.tableAcCusInvoiceD.EInvoiceItemTaxExemptionDetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceItemMeasurementNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.EInvoiceItemMeasurementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceItemMeasurementNull()
            Me(Me.tableAcCusInvoiceD.EInvoiceItemMeasurementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEInvoiceItemProductTariffCodeNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.EInvoiceItemProductTariffCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEInvoiceItemProductTariffCodeNull()
            Me(Me.tableAcCusInvoiceD.EInvoiceItemProductTariffCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceItemOriginCountryIDNull() As Boolean
            ' Returns True only when the column holds DBNull. No ID value, zero included, is
            ' treated as missing here.
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcEInvoiceItemOriginCountryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceItemOriginCountryIDNull()
            Me(Me.tableAcCusInvoiceD.AcEInvoiceItemOriginCountryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceItemClassificationDescNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceItemClassificationDescNull()
            Me(Me.tableAcCusInvoiceD.AcEInvoiceItemClassificationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcEInvoiceItemTaxTypeDescNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcEInvoiceItemTaxTypeDescNull()
            Me(Me.tableAcCusInvoiceD.AcEInvoiceItemTaxTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcINCardPointExemptIDNull() As Boolean
            ' Tests AcINCardPointExemptID for DBNull only, so a stored 0 or blank counts as set.
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcINCardPointExemptIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcINCardPointExemptIDNull()
            Me(Me.tableAcCusInvoiceD.AcINCardPointExemptIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcMRMeterTypeIDNull() As Boolean
            ' AcMRMeterTypeID and StockIsMeterReading are separate columns. A null meter type does
            ' not imply the flag is False or null.
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcMRMeterTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcMRMeterTypeIDNull()
            Me(Me.tableAcCusInvoiceD.AcMRMeterTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMRBillDateFromNull() As Boolean
            ' A DateTime.MinValue or any other placeholder date is a value, not DBNull, so this
            ' returns False for it. Only a true DBNull counts as an unset MRBillDateFrom.
            Return Me.IsNull(Me.tableAcCusInvoiceD.MRBillDateFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMRBillDateFromNull()
            ' Only MRBillDateFrom is cleared. MRBillDateTo keeps its value, so a row can hold an
            ' end date with no start date.
            Me(Me.tableAcCusInvoiceD.MRBillDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMRBillDateToNull() As Boolean
            ' MRBillDateFrom and MRBillDateTo have independent null states. Code that builds a
            ' billing range must test both before using either.
            Return Me.IsNull(Me.tableAcCusInvoiceD.MRBillDateToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMRBillDateToNull()
            Me(Me.tableAcCusInvoiceD.MRBillDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockIsMeterReadingNull() As Boolean
            ' A flag column has three states: True, False and DBNull. False returns False here, so
            ' code reading the flag has to handle the null case on its own rather than treating it
            ' as False.
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockIsMeterReadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockIsMeterReadingNull()
            ' After this call the flag is neither True nor False. A plain Boolean read of this
            ' column cannot represent that state.
            Me(Me.tableAcCusInvoiceD.StockIsMeterReadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockVolumeNull() As Boolean
            ' StockVolume is tested on its own and is not inferred from the three dimension
            ' columns. A row may hold dimensions with a null volume.
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockVolumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockVolumeNull()
            Me(Me.tableAcCusInvoiceD.StockVolumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockTypeIDNull() As Boolean
            ' A stored AcStockTypeID of 0 or blank still counts as a value.
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcStockTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockTypeIDNull()
            Me(Me.tableAcCusInvoiceD.AcStockTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSMechanicIDNull() As Boolean
            ' There are two mechanic slots, each with an ID and a name column. All four null
            ' states are independent.
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcWSMechanicIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSMechanicIDNull()
            ' Only AcWSMechanicID is cleared. AcWSMechanicName1 and MechanicCommissionAmount keep
            ' their values.
            Me(Me.tableAcCusInvoiceD.AcWSMechanicIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSMechanicName1Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcWSMechanicName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSMechanicName1Null()
            Me(Me.tableAcCusInvoiceD.AcWSMechanicName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSMechanicID2Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcWSMechanicID2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSMechanicID2Null()
            ' Clearing AcWSMechanicID2 leaves AcWSMechanicName2 and MechanicCommissionAmount2
            ' unchanged.
            Me(Me.tableAcCusInvoiceD.AcWSMechanicID2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcWSMechanicName2Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.AcWSMechanicName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcWSMechanicName2Null()
            Me(Me.tableAcCusInvoiceD.AcWSMechanicName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPackageIDNull() As Boolean
            ' PackageID and PackageSeq are separate columns with separate null states.
            Return Me.IsNull(Me.tableAcCusInvoiceD.PackageIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPackageIDNull()
            ' Only PackageID is cleared. PackageSeq keeps its value, so a sequence can remain with
            ' no package ID.
            Me(Me.tableAcCusInvoiceD.PackageIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPackageSeqNull() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.PackageSeqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPackageSeqNull()
            Me(Me.tableAcCusInvoiceD.PackageSeqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMechanicCommissionAmountNull() As Boolean
            ' A commission of 0 is a value and returns False here. Only DBNull marks the amount as
            ' unset.
            Return Me.IsNull(Me.tableAcCusInvoiceD.MechanicCommissionAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMechanicCommissionAmountNull()
            ' Only MechanicCommissionAmount is cleared. The second mechanic's amount and both
            ' mechanic IDs are unchanged.
            Me(Me.tableAcCusInvoiceD.MechanicCommissionAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMechanicCommissionAmount2Null() As Boolean
            Return Me.IsNull(Me.tableAcCusInvoiceD.MechanicCommissionAmount2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMechanicCommissionAmount2Null()
            Me(Me.tableAcCusInvoiceD.MechanicCommissionAmount2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockIsBatchControlNull() As Boolean
            ' Like every flag here, StockIsBatchControl can be True, False or DBNull. This returns
            ' True only for DBNull, never for False.
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockIsBatchControlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockIsBatchControlNull()
            Me(Me.tableAcCusInvoiceD.StockIsBatchControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockIsAutoBOMNull() As Boolean
            ' A StockIsAutoBOM of False returns False here. Only DBNull makes it True.
            Return Me.IsNull(Me.tableAcCusInvoiceD.StockIsAutoBOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockIsAutoBOMNull()
            Me(Me.tableAcCusInvoiceD.StockIsAutoBOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOpticalLensTypeNull() As Boolean
            ' Returns True only when OpticalLensType holds DBNull. A zero-length text or any other
            ' stored value returns False.
            Return Me.IsNull(Me.tableAcCusInvoiceD.OpticalLensTypeColumn)
        End Function
        
    End Class
    
End Class

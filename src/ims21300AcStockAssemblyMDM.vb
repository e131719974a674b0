' Defines typed DataTable classes nested in a DataSet subclass, one for M-level and one for
' D-level stock assembly batch rows. InitClass builds a fresh table's columns, captions, length
' limits and primary key once. InitVars re-points the typed column fields at columns that already
' exist after a clone or deserialization, so the accessors refer to that table's own DataColumn
' objects. Rows come from the base NewRow, which goes through NewRowFromBuilder to produce the
' typed row class; the base row notifications are re-raised as typed events only when handlers are
' attached. GetTypedTableSchema supplies the XML schema for serialization, adding the DataSet
' schema to the set unless a byte-identical copy is found there first.
Option Strict Off
Option Explicit On

Partial Public Class ims21300AcStockAssemblyMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockAssemblyMBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockAssemblyMBatchRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base table has marked the row deleted; in ADO.NET,
        ''' reading the current values of a row in the Deleted state throws, so handlers that need
        ''' the old data must read the Original version or use the Deleting event instead.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcStockAssemblyMBatchRowDeleted As AcStockAssemblyMBatchRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already belong to a table, or
        ''' the base Rows.Add throws. A duplicate AcStockAssemblyMBatchID fails the primary key set
        ''' up in InitClass, and a missing value in any column marked AllowDBNull = false also makes
        ''' the add fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcStockAssemblyMBatchRow(ByVal row As AcStockAssemblyMBatchRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcStockAssemblyMBatchRow( _
                    ByVal AcStockAssemblyMBatchID As String,  _
                    ByVal AcStockAssemblyMID As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal StockBatchNumber As String,  _
                    ByVal ItemQuantity As Decimal,  _
                    ByVal ItemRemark1 As String,  _
                    ByVal ItemRemark2 As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer,  _
                    ByVal MatchIsActive As String,  _
                    ByVal MatchType As String,  _
                    ByVal MatchDocumentNo As String,  _
                    ByVal MatchItemNo As Integer,  _
                    ByVal StockBatchAdmissionDate As Date,  _
                    ByVal StockBatchExpiryDate As Date,  _
                    ByVal StockBatchManufactureDate As Date,  _
                    ByVal Remark1 As String,  _
                    ByVal Remark2 As String,  _
                    ByVal Remark3 As String) As AcStockAssemblyMBatchRow
            ' NewRow routes through NewRowFromBuilder, so the cast to the typed row class
            ' succeeds.
            Dim rowAcStockAssemblyMBatchRow As AcStockAssemblyMBatchRow = CType(Me.NewRow,AcStockAssemblyMBatchRow)
            ' Values are matched to columns by position, so this order must stay identical to the
            ' order in which InitClass adds the columns: 26 values for 26 columns, from the batch
            ' ID through Remark3. The Date parameters cannot carry a null, so an unset Date
            ' arrives as the minimum Date value rather than DBNull; a Nothing string leaves its
            ' column at the default DBNull, which is rejected for required columns such as
            ' AcStockID.
            Dim columnValuesArray() As Object = New Object() {AcStockAssemblyMBatchID, AcStockAssemblyMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, StockBatchNumber, ItemQuantity, ItemRemark1, ItemRemark2, CreateBy, CreateDate, EditBy, EditDate, Stamp, MatchIsActive, MatchType, MatchDocumentNo, MatchItemNo, StockBatchAdmissionDate, StockBatchExpiryDate, StockBatchManufactureDate, Remark1, Remark2, Remark3}
            ' Filling ItemArray before the row joins the table means the row is validated once, as
            ' a whole, during Rows.Add rather than per column.
            rowAcStockAssemblyMBatchRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcStockAssemblyMBatchRow)
            Return rowAcStockAssemblyMBatchRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcStockAssemblyMBatchID(ByVal AcStockAssemblyMBatchID As String) As AcStockAssemblyMBatchRow
            ' Works because InitClass registers AcStockAssemblyMBatchID as the primary key;
            ' returns Nothing when no row matches. String matching follows the table's
            ' CaseSensitive setting, so when it is False, looking up "b7" finds a row stored as
            ' "B7".
            Return CType(Me.Rows.Find(New Object() {AcStockAssemblyMBatchID}),AcStockAssemblyMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the rows, producing its new instance
            ' through CreateInstance.
            Dim cln As AcStockAssemblyMBatchDataTable = CType(MyBase.Clone,AcStockAssemblyMBatchDataTable)
            ' Re-binds the typed column fields to the clone's own columns, so the clone's
            ' accessors never refer to the source table's DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base table whenever it needs an empty table of the same kind, for
            ' example in Clone or Copy, so the result stays this typed class.
            Return New AcStockAssemblyMBatchDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name; a name that is not present leaves its field as Nothing
        ''' without raising an error. This method is used where the columns already exist (clone,
        ''' deserialization), because running InitClass there would try to add same-named columns a
        ''' second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcStockAssemblyMBatchID = MyBase.Columns("AcStockAssemblyMBatchID")
            Me.columnAcStockAssemblyMID = MyBase.Columns("AcStockAssemblyMID")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnStockBatchNumber = MyBase.Columns("StockBatchNumber")
            Me.columnItemQuantity = MyBase.Columns("ItemQuantity")
            Me.columnItemRemark1 = MyBase.Columns("ItemRemark1")
            Me.columnItemRemark2 = MyBase.Columns("ItemRemark2")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnMatchIsActive = MyBase.Columns("MatchIsActive")
            Me.columnMatchType = MyBase.Columns("MatchType")
            Me.columnMatchDocumentNo = MyBase.Columns("MatchDocumentNo")
            Me.columnMatchItemNo = MyBase.Columns("MatchItemNo")
            Me.columnStockBatchAdmissionDate = MyBase.Columns("StockBatchAdmissionDate")
            Me.columnStockBatchExpiryDate = MyBase.Columns("StockBatchExpiryDate")
            Me.columnStockBatchManufactureDate = MyBase.Columns("StockBatchManufactureDate")
            Me.columnRemark1 = MyBase.Columns("Remark1")
            Me.columnRemark2 = MyBase.Columns("Remark2")
            Me.columnRemark3 = MyBase.Columns("Remark3")
        End Sub
        
        ''' <summary>
        ''' Runs only for a fresh, empty table. The order of the Columns.Add calls defines each
        ''' column's index, which the positional ItemArray in AddAcStockAssemblyMBatchRow depends
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcStockAssemblyMBatchID = New Global.System.Data.DataColumn("AcStockAssemblyMBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockAssemblyMBatchID)
            Me.columnAcStockAssemblyMID = New Global.System.Data.DataColumn("AcStockAssemblyMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockAssemblyMID)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemDisplaySeq = New Global.System.Data.DataColumn("ItemDisplaySeq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDisplaySeq)
            Me.columnAcCompanyID = New Global.System.Data.DataColumn("AcCompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCompanyID)
            Me.columnAcStockID = New Global.System.Data.DataColumn("AcStockID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockID)
            Me.columnAcStockUOMID = New Global.System.Data.DataColumn("AcStockUOMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockUOMID)
            Me.columnStockBatchNumber = New Global.System.Data.DataColumn("StockBatchNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchNumber)
            Me.columnItemQuantity = New Global.System.Data.DataColumn("ItemQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemQuantity)
            Me.columnItemRemark1 = New Global.System.Data.DataColumn("ItemRemark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark1)
            Me.columnItemRemark2 = New Global.System.Data.DataColumn("ItemRemark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRemark2)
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
            Me.columnMatchIsActive = New Global.System.Data.DataColumn("MatchIsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchIsActive)
            Me.columnMatchType = New Global.System.Data.DataColumn("MatchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchType)
            Me.columnMatchDocumentNo = New Global.System.Data.DataColumn("MatchDocumentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchDocumentNo)
            Me.columnMatchItemNo = New Global.System.Data.DataColumn("MatchItemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchItemNo)
            Me.columnStockBatchAdmissionDate = New Global.System.Data.DataColumn("StockBatchAdmissionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchAdmissionDate)
            Me.columnStockBatchExpiryDate = New Global.System.Data.DataColumn("StockBatchExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchExpiryDate)
            Me.columnStockBatchManufactureDate = New Global.System.Data.DataColumn("StockBatchManufactureDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockBatchManufactureDate)
            Me.columnRemark1 = New Global.System.Data.DataColumn("Remark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark1)
            Me.columnRemark2 = New Global.System.Data.DataColumn("Remark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark2)
            Me.columnRemark3 = New Global.System.Data.DataColumn("Remark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark3)
            ' The final True argument makes this unique constraint the table's primary key on
            ' AcStockAssemblyMBatchID, which is what Rows.Find in FindByAcStockAssemblyMBatchID
            ' relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockOpeningDSerial", New Global.System.Data.DataColumn() {Me.columnAcStockAssemblyMBatchID}, true))
            Me.columnAcStockAssemblyMBatchID.AllowDBNull = false
            Me.columnAcStockAssemblyMBatchID.Unique = true
            Me.columnAcStockAssemblyMBatchID.Caption = "Record ID"
            ' Assigning a longer string fails, for example a 41-character ID; the same applies to
            ' every other MaxLength set below.
            Me.columnAcStockAssemblyMBatchID.MaxLength = 40
            Me.columnAcStockAssemblyMID.AllowDBNull = false
            Me.columnAcStockAssemblyMID.Caption = "Document Number"
            Me.columnAcStockAssemblyMID.MaxLength = 20
            ' ItemNo, ItemDisplaySeq, the company, stock, UOM, batch number and quantity are all
            ' required, while the remark, audit and date columns below may hold DBNull.
            Me.columnItemNo.AllowDBNull = false
            Me.columnItemNo.Caption = "Item Number"
            Me.columnItemDisplaySeq.AllowDBNull = false
            Me.columnItemDisplaySeq.Caption = "Display Seq"
            Me.columnAcCompanyID.AllowDBNull = false
            Me.columnAcCompanyID.Caption = "Company ID"
            Me.columnAcCompanyID.MaxLength = 20
            Me.columnAcStockID.AllowDBNull = false
            Me.columnAcStockID.Caption = "Stock ID"
            Me.columnAcStockID.MaxLength = 40
            Me.columnAcStockUOMID.AllowDBNull = false
            Me.columnAcStockUOMID.Caption = "Stock UOM ID"
            Me.columnAcStockUOMID.MaxLength = 20
            Me.columnStockBatchNumber.AllowDBNull = false
            Me.columnStockBatchNumber.Caption = "Batch Number"
            Me.columnStockBatchNumber.MaxLength = 40
            Me.columnItemQuantity.AllowDBNull = false
            Me.columnItemQuantity.Caption = "Quantity"
            Me.columnItemRemark1.Caption = "Item Remark 1"
            Me.columnItemRemark2.Caption = "Item Remark 2"
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp is required but gets no caption, so bound controls fall back to the column
            ' name for it.
            Me.columnStamp.AllowDBNull = false
            Me.columnMatchIsActive.AllowDBNull = false
            Me.columnMatchIsActive.Caption = "Match Is Active"
            ' Only a single character fits; a two-character value is rejected on assignment.
            Me.columnMatchIsActive.MaxLength = 1
            Me.columnMatchType.Caption = "Match Type"
            Me.columnMatchType.MaxLength = 20
            Me.columnMatchDocumentNo.Caption = "Match Document"
            Me.columnMatchDocumentNo.MaxLength = 20
            ' MatchItemNo must be set even though MatchType and MatchDocumentNo may be null, so a
            ' row with no match still needs an integer here.
            Me.columnMatchItemNo.AllowDBNull = false
            Me.columnMatchItemNo.Caption = "Match Item Number"
            Me.columnStockBatchAdmissionDate.Caption = "Admission Date"
            Me.columnStockBatchExpiryDate.Caption = "Expiry Date"
            Me.columnStockBatchManufactureDate.Caption = "Manufacture Date"
            Me.columnRemark1.Caption = "Remark 1"
            Me.columnRemark2.Caption = "Remark 2"
            Me.columnRemark3.Caption = "Remark 3"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockAssemblyMBatchRow() As AcStockAssemblyMBatchRow
            ' The new row is detached and carries column defaults; it is not part of the table
            ' until passed to AddAcStockAssemblyMBatchRow or Rows.Add.
            Return CType(Me.NewRow,AcStockAssemblyMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow; returning the typed row class is what lets every cast
            ' from NewRow in this table succeed.
            Return New AcStockAssemblyMBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class to use, including when it builds row arrays, so
            ' such arrays can be cast to the typed row class.
            Return GetType(AcStockAssemblyMBatchRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the plain DataTable.RowChanged event fire
            ' before the typed event.
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is attached; checking it skips
            ' building event arguments nobody will receive.
            If (Not (Me.AcStockAssemblyMBatchRowChangedEvent) Is Nothing) Then
                RaiseEvent AcStockAssemblyMBatchRowChanged(Me, New AcStockAssemblyMBatchRowChangeEvent(CType(e.Row,AcStockAssemblyMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied; a handler that throws here stops the change
            ' from being applied, so validation belongs in this event rather than in RowChanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.AcStockAssemblyMBatchRowChangingEvent) Is Nothing) Then
                RaiseEvent AcStockAssemblyMBatchRowChanging(Me, New AcStockAssemblyMBatchRowChangeEvent(CType(e.Row,AcStockAssemblyMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run before the typed event, as in OnRowChanged.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcStockAssemblyMBatchRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcStockAssemblyMBatchRowDeleted(Me, New AcStockAssemblyMBatchRowChangeEvent(CType(e.Row,AcStockAssemblyMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' At this point the row is not yet deleted, so handlers can still read its current
            ' column values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcStockAssemblyMBatchRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcStockAssemblyMBatchRowDeleting(Me, New AcStockAssemblyMBatchRowChangeEvent(CType(e.Row,AcStockAssemblyMBatchRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockAssemblyMBatchRow(ByVal row As AcStockAssemblyMBatchRow)
            ' Rows.Remove takes the row out of the table completely instead of marking it Deleted,
            ' so no pending delete remains for a later data adapter update; call Delete on the row
            ' when the deletion must be saved.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for this table: an open sequence of any XML Schema
            ' elements followed by one diffgram element, plus fixed attributes naming the DataSet
            ' namespace and the table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created here only to read its Namespace and serializable
            ' schema.
            Dim ds As ims21300AcStockAssemblyMDM = New ims21300AcStockAssemblyMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the schema object model's way of saying the count is unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected after
            ' the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute ties serialized table content to this DataSet's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockAssemblyMBatchDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for the same target namespace, they are compared
            ' with this DataSet's schema so that an identical copy is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This DataSet's schema is written once as the reference bytes for every
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 for each candidate keeps leftover bytes from a longer
                        ' earlier schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter; schemas of different sizes are
                        ' skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and compares them. For two
                            ' 500-byte streams that differ at the 200th byte, s1.Position stops at
                            ' 200, so the check below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves the schema set unchanged; the Finally
                                ' block still closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return and on any exception thrown while writing or
                    ' comparing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace exists or no candidate matched, so this
            ' DataSet's schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AcStockAssemblyDBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockAssemblyDBatchRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AcStockAssemblyDBatch"
            ' BeginInit and EndInit bracket InitClass, so the columns and constraints are set up
            ' as one initialization and only take full effect at EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only where the source overrides its DataSet's value, so
            ' inherited values keep following this table's own DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so a table using "fr-FR" inside a DataSet
            ' using "en-US" carries "fr-FR" over.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitVars only
            ' has to re-bind the typed fields rather than create the columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockAssemblyDBatchIDColumn() As Global.System.Data.DataColumn
            Get
                ' Each column accessor returns the field set by InitClass or InitVars; the field
                ' is Nothing if neither has run, as after the Friend constructor.
                Return Me.columnAcStockAssemblyDBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockAssemblyMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockAssemblyMID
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
                Return Me.columnItemDisplaySeq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBatchNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBatchNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemQuantity
            End Get
        End Property
        
    End Class
    
End Class

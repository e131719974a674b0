' Defines part of a typed DataSet: the customer-assignment table's column setup, typed row
' creation, typed change events and XML schema export, plus a typed row class for a detail table.
' NewRow on the table is routed to NewRowFromBuilder, so every row in it is the typed class and
' the casts in the event overrides hold. The detail row's constructor caches its owning table, and
' every property uses that cached table to find its column object. Column order, nullability, keys
' and length limits set in InitClass are enforced by the DataTable whenever values are assigned or
' rows are added. Schema export compares serialized bytes so that each XmlSchemaSet holds the
' dataset's schema only once.
Option Strict Off
Option Explicit On

Partial Public Class ims22990AcStockPriceBookMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockPriceBookCustomerAsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcStockPriceBookCustomerAsRow)
        
        ''' <summary>
        ''' Builds the table's fifteen columns in a fixed order, then applies the key, nullability,
        ''' captions and length limits. The order of the Columns.Add calls sets each column's
        ''' ordinal, so any code that reads rows by index depends on it. The constraints come after
        ''' all the columns because a unique constraint needs its column to be in the table already.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column has no expression and is mapped as an XML element, so it is written as a
            ' child element when the dataset is serialized to XML.
            Me.columnAcStockPriceBookCustomerAsID = New Global.System.Data.DataColumn("AcStockPriceBookCustomerAsID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockPriceBookCustomerAsID)
            Me.columnAcStockPriceBookMID = New Global.System.Data.DataColumn("AcStockPriceBookMID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcStockPriceBookMID)
            Me.columnAcCustomerID = New Global.System.Data.DataColumn("AcCustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            ' The two audit dates are the only Date columns and Stamp is the only Integer column;
            ' all the others hold strings.
            Me.columnCreateDate = New Global.System.Data.DataColumn("CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateDate)
            Me.columnEditBy = New Global.System.Data.DataColumn("EditBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditBy)
            Me.columnEditDate = New Global.System.Data.DataColumn("EditDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnAcCustomerName = New Global.System.Data.DataColumn("AcCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerName)
            Me.columnAcCustomerNickName = New Global.System.Data.DataColumn("AcCustomerNickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCustomerNickName)
            Me.columnAcCusGroupID = New Global.System.Data.DataColumn("AcCusGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusGroupID)
            Me.columnAcCusUDGroupID = New Global.System.Data.DataColumn("AcCusUDGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusUDGroupID)
            Me.columnAcCusGroupDesc = New Global.System.Data.DataColumn("AcCusGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusGroupDesc)
            Me.columnAcCusUDGroupDesc = New Global.System.Data.DataColumn("AcCusUDGroupDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcCusUDGroupDesc)
            ' Passing true makes this the primary-key constraint, so the table's PrimaryKey
            ' becomes the record ID column and Rows.Find can look up rows by it. While constraints
            ' are enforced, adding a second row with the same ID raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AcStockPriceUpdaterLocationAs", New Global.System.Data.DataColumn() {Me.columnAcStockPriceBookCustomerAsID}, true))
            ' With the key in place, every row must carry a non-null record ID. Assigning a string
            ' longer than 40 characters is rejected with an exception.
            Me.columnAcStockPriceBookCustomerAsID.AllowDBNull = false
            Me.columnAcStockPriceBookCustomerAsID.Unique = true
            ' Captions are display text only. Column lookup by name still uses the names passed to
            ' the DataColumn constructors above.
            Me.columnAcStockPriceBookCustomerAsID.Caption = "Record ID"
            Me.columnAcStockPriceBookCustomerAsID.MaxLength = 40
            ' The price-book ID, customer ID, IsActive and Stamp are the other columns that refuse
            ' DBNull. A new row starts with DBNull in each of them, so it cannot be added until
            ' all of them are set. Every remaining column may stay null.
            Me.columnAcStockPriceBookMID.AllowDBNull = false
            Me.columnAcStockPriceBookMID.Caption = "Price Book ID"
            Me.columnAcStockPriceBookMID.MaxLength = 20
            Me.columnAcCustomerID.AllowDBNull = false
            Me.columnAcCustomerID.Caption = "Customer ID"
            Me.columnAcCustomerID.MaxLength = 20
            Me.columnIsActive.AllowDBNull = false
            Me.columnIsActive.Caption = "Is Active"
            ' A MaxLength of 1 limits IsActive to a single character: "Y" (length 1) fits, while
            ' "Yes" (length 3) is rejected when assigned.
            Me.columnIsActive.MaxLength = 1
            Me.columnCreateBy.Caption = "Create By"
            Me.columnCreateBy.MaxLength = 20
            ' The date columns get captions only, because MaxLength has no meaning for Date
            ' values, and they stay nullable.
            Me.columnCreateDate.Caption = "Create Date"
            Me.columnEditBy.Caption = "Edit By"
            Me.columnEditBy.MaxLength = 20
            Me.columnEditDate.Caption = "Edit Date"
            ' Stamp gets no caption or length limit, only the non-null rule, so every row needs an
            ' integer here before it is added.
            Me.columnStamp.AllowDBNull = false
            ' The customer and group columns below are all nullable. Names and descriptions are
            ' capped at 100 characters and group IDs at 20.
            Me.columnAcCustomerName.Caption = "Customer Name"
            Me.columnAcCustomerName.MaxLength = 100
            Me.columnAcCustomerNickName.Caption = "Customer Nick Name"
            Me.columnAcCustomerNickName.MaxLength = 100
            Me.columnAcCusGroupID.Caption = "Customer Group ID"
            Me.columnAcCusGroupID.MaxLength = 20
            Me.columnAcCusUDGroupID.Caption = "Customer User Define Group ID"
            Me.columnAcCusUDGroupID.MaxLength = 20
            Me.columnAcCusGroupDesc.Caption = "Customr Group Description"
            Me.columnAcCusGroupDesc.MaxLength = 100
            Me.columnAcCusUDGroupDesc.Caption = "Customer User Define Group Description"
            Me.columnAcCusUDGroupDesc.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row of the typed class holding default values. The caller must fill
        ''' the non-null columns and then add the row to Rows, because it is not in the table yet.
        ''' The cast succeeds because NewRow builds its rows through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewAcStockPriceBookCustomerAsRow() As AcStockPriceBookCustomerAsRow
            Return CType(Me.NewRow,AcStockPriceBookCustomerAsRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it builds a row, NewRow included. That is why every
        ''' row of this table is an AcStockPriceBookCustomerAsRow and the typed casts in this class
        ''' hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcStockPriceBookCustomerAsRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it wherever it needs the row
        ''' type rather than a row instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcStockPriceBookCustomerAsRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so listeners on the untyped RowChanged event are notified
        ''' before the typed event is raised. The row cast is valid because every row comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcStockPriceBookCustomerAsRowChanged(Me, New AcStockPriceBookCustomerAsRowChangeEvent(CType(e.Row,AcStockPriceBookCustomerAsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Uses the same base-then-typed order as above. This notification comes before the new
        ''' values are committed to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcStockPriceBookCustomerAsRowChanging(Me, New AcStockPriceBookCustomerAsRowChangeEvent(CType(e.Row,AcStockPriceBookCustomerAsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been deleted. e.Action tells handlers what kind of change
        ''' occurred.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcStockPriceBookCustomerAsRowDeleted(Me, New AcStockPriceBookCustomerAsRowChangeEvent(CType(e.Row,AcStockPriceBookCustomerAsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, so handlers still see the row in its current
        ''' state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcStockPriceBookCustomerAsRowDeleting(Me, New AcStockPriceBookCustomerAsRowChangeEvent(CType(e.Row,AcStockPriceBookCustomerAsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row instead of marking it Deleted. A later adapter update
        ''' therefore has no deleted row to act on; row.Delete is the call that records a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveAcStockPriceBookCustomerAsRow(ByVal row As AcStockPriceBookCustomerAsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table for typed serialization. The type
        ''' holds any number of XML Schema elements, exactly one diffgram element, and two fixed
        ''' attributes naming the dataset namespace and this table's class. The method also makes
        ''' sure the dataset's own schema is present in the given set, adding it only if no
        ''' byte-identical copy is stored for the same namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This fresh dataset instance holds no data and is used only to read its Namespace and
            ' its serializable schema.
            Dim ds As ims22990AcStockPriceBookMDM = New ims22990AcStockPriceBookMDM()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets this wildcard appear any
            ' number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one element from the
            ' diffgram namespace.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the table type to the dataset's namespace, which is the target
            ' namespace of the dataset schema handled below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcStockPriceBookCustomerAsDataTable"
            type.Attributes.Add(attribute2)
            ' The complex type is complete at this point. Both branches below return this same
            ' object; they differ only in whether the dataset schema is added to xs.
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when the set already holds a schema for the same
            ' target namespace. Otherwise the code goes straight to adding the schema at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and then serves as the
                    ' reference for every candidate.
                    dsSchema.Write(s1)
                    ' xs.Schemas returns every stored schema for the target namespace, and each
                    ' one is serialized and compared in turn until one counts as a match.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written, so bytes from a longer
                        ' earlier candidate cannot remain after a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are not compared byte by byte. For example,
                        ' a 5,000-byte and a 4,998-byte serialization are skipped at once, while
                        ' two 5,000-byte ones go on to the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass calls ReadByte on both streams, so both positions advance
                            ' together. The loop ends when s1 has been read to its end or a pair
                            ' of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Once s1 has been read to its end, the stored schema counts as the
                            ' same one and the type is returned without adding another copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return as well as on any
                    ' exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for the namespace or none of them counted as a
            ' match. The dataset schema is added so the set holds it alongside the returned type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcStockPriceBookDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the owning table, cast to its typed class; every property below finds its column
        ''' through this reference. The constructor is Friend, so these rows are created through the
        ''' table's row builder rather than standalone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcStockPriceBookD = CType(Me.Table,AcStockPriceBookDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockPriceBookDID() As String
            Get
                ' Getters without a Try block cast the stored value directly. Reading a DBNull
                ' value through one of them raises a plain InvalidCastException rather than a
                ' StrongTypingException.
                Return CType(Me(Me.tableAcStockPriceBookD.AcStockPriceBookDIDColumn),String)
            End Get
            Set
                ' The setter passes the value to the row indexer, which converts it to the
                ' column's data type and applies the column's constraints before storing it.
                Me(Me.tableAcStockPriceBookD.AcStockPriceBookDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockPriceBookMID() As String
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.AcStockPriceBookMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.AcStockPriceBookMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                ' ItemDisplaySeq is a Decimal, so it can hold fractional values such as 1.5, which
                ' sorts between 1 and 2.
                Return CType(Me(Me.tableAcStockPriceBookD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice1() As Decimal
            Get
                ' StockPrice1 to StockPrice5 and PriceBookPrice share this pattern: a direct
                ' Decimal cast with no DBNull handling, so a null in any of them surfaces as
                ' InvalidCastException.
                Return CType(Me(Me.tableAcStockPriceBookD.StockPrice1Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockPrice1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice2() As Decimal
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.StockPrice2Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockPrice2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice3() As Decimal
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.StockPrice3Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockPrice3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice4() As Decimal
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.StockPrice4Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockPrice4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockPrice5() As Decimal
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.StockPrice5Column),Decimal)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockPrice5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceBookPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcStockPriceBookD.PriceBookPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.PriceBookPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceBookIsTaxInclusive() As String
            Get
                ' The tax-inclusive value is returned as text, not Boolean, so callers compare the
                ' string themselves.
                Return CType(Me(Me.tableAcStockPriceBookD.PriceBookIsTaxInclusiveColumn),String)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.PriceBookIsTaxInclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                ' Getters with a Try block wrap the cast: a DBNull value fails the cast with
                ' InvalidCastException, which is rethrown as a StrongTypingException naming the
                ' column.
                Try 
                    Return CType(Me(Me.tableAcStockPriceBookD.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is kept as the inner exception, so the stack trace
                    ' of the failed conversion is not lost.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.ItemRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockPriceBookD.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.ItemRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockPriceBookD.ItemRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark3' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.ItemRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockPriceBookD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Date values use the same wrapping, so a null CreateDate surfaces as a
                    ' StrongTypingException rather than as a default date.
                    Return CType(Me(Me.tableAcStockPriceBookD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockPriceBookD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockPriceBookD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' Unlike the audit columns around it, Stamp has no Try block, so reading a null
                ' Stamp raises InvalidCastException directly.
                Return CType(Me(Me.tableAcStockPriceBookD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    ' Stock descriptions, the unit-of-measure rate and the barcode are all
                    ' wrapped, so a caller reading a row with any of these left null must check
                    ' the column for DBNull first or catch StrongTypingException.
                    Return CType(Me(Me.tableAcStockPriceBookD.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockPriceBookD.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two string literals only to keep the line short;
                    ' the joined text follows the same pattern as the other columns.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'AcStockPriceBookD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockDescription2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate() As Decimal
            Get
                Try 
                    ' An unset rate throws StrongTypingException here instead of reading as zero,
                    ' so arithmetic on it must first rule out DBNull.
                    Return CType(Me(Me.tableAcStockPriceBookD.StockUOMRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockUOMRate' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockUOMRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Try 
                    ' The same DBNull rule applies to the barcode, the last wrapped property in
                    ' this class.
                    Return CType(Me(Me.tableAcStockPriceBookD.StockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBarcode' in table 'AcStockPriceBookD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockPriceBookD.StockBarcodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

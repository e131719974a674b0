' Gives typed access to the rows of a DataSet through two nested row classes,
' Acvw_popAcCusInvoiceMRow and Acvw_popAcCusInvoiceDRow. Each member reads or writes one column
' value through the DataRow indexer, using a column object from the typed table that the row keeps
' in a field. Getters cast the stored object to the property type. Some getters rewrap a failed
' cast as StrongTypingException, and the rest let InvalidCastException escape.
' Acvw_popAcCusInvoiceMRow also has IsXNull and SetXNull pairs that test for or write DBNull, so
' callers test a nullable column before reading it. Acvw_popAcCusInvoiceDRow sets its table field
' once in its Friend constructor, and every accessor after that depends on that field.
Partial Public Class ims30950PopAcCusInvoiceMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_popAcCusInvoiceMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes Just My Code step over these accessors, so turn Just My Code
        ''' off to break inside one. GeneratedCode marks the member as TypedDataSetGenerator output.
        ''' Regenerating the DataSet rewrites this file, so put hand-written members in a separate
        ''' Partial Class part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                ' Only columns that can hold DBNull get this Try. CType on DBNull.Value throws
                ' InvalidCastException, which is rewrapped as a StrongTypingException naming the
                ' column and table. Check IsCreateDateNull before reading rather than relying on
                ' the exception.
                Try 
                    ' The column already holds a DateTime, so this only unboxes it. No text is
                    ' parsed, and the current culture has no effect.
                    Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull whatever made the cast fail. The original
                    ' InvalidCastException is kept as InnerException and holds the real cause.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Acvw_popAcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified until AcceptChanges.
                ' A value the column cannot store as its DataType throws ArgumentException.
                Me(Me.tableAcvw_popAcCusInvoiceM.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EditBy is one of the guarded String columns. IsEditByNull and SetEditByNull further down
        ''' form its null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                ' Only the cast sits inside the Try. An exception from the indexer itself, such as
                ' reading the current value of a Deleted row, is not an InvalidCastException and
                ' passes out unchanged.
                Try 
                    ' EditBy is guarded, unlike the unguarded String columns such as
                    ' AcCustomerName. A DBNull here gives StrongTypingException, so call
                    ' IsEditByNull first.
                    Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' As with CreateDate, the caught exception becomes the InnerException, so its
                    ' stack trace survives the rewrap.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_popAcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                ' An empty string is a real value, not DBNull. After "" is written here,
                ' IsEditByNull returns False and the getter returns "".
                Me(Me.tableAcvw_popAcCusInvoiceM.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EditDate follows the CreateDate pattern: a guarded Date getter, with IsEditDateNull and
        ''' SetEditDateNull as its null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                ' Test IsEditDateNull first and call this getter only when it returns False, so
                ' the Catch below never has to run.
                Try 
                    ' The DateTime comes back with its time of day intact. Nothing here strips it
                    ' down to a calendar date.
                    Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_popAcCusInvoiceM' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is a Date, this setter cannot clear the column. It writes a
                ' DateTime every time, so IsEditDateNull returns False afterwards.
                Me(Me.tableAcvw_popAcCusInvoiceM.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stamp is an Integer property with an unguarded getter. A caller reading it must already
        ''' know the row holds a number there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' There is no Try here, so a DBNull in Stamp surfaces as a bare
                ' InvalidCastException, not a StrongTypingException. A caller that catches only
                ' StrongTypingException will not catch it.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.StampColumn),Integer)
            End Get
            Set
                ' The Integer setter boxes the value into the row. If the column's DataType is
                ' wider or narrower, the DataColumn converts it and throws ArgumentException when
                ' it cannot.
                Me(Me.tableAcvw_popAcCusInvoiceM.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCustomerName and the String properties after it, through AcCompanyName, share one
        ''' shape: a direct cast on read, a direct write, and no Try.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerName() As String
            Get
                ' This is unguarded like Stamp. Reading a row whose AcCustomerName is DBNull
                ' throws InvalidCastException straight from CType.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.AcCustomerNameColumn),String)
            End Get
            Set
                ' If the column has a MaxLength set, the DataColumn rejects a longer string with
                ' ArgumentException and the row keeps its old value.
                Me(Me.tableAcvw_popAcCusInvoiceM.AcCustomerNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcTermDesc is unguarded like AcCustomerName, so a DBNull in it throws
        ''' InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTermDesc() As String
            Get
                ' The returned String is the object stored in the row. Strings are immutable, so a
                ' caller cannot change the row through the returned value.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.AcTermDescColumn),String)
            End Get
            Set
                ' This write raises the table's column events like any indexer write. A
                ' ColumnChanging handler that throws stops the value from being stored.
                Me(Me.tableAcvw_popAcCusInvoiceM.AcTermDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcSalesmanName has the same unguarded read and plain write as the properties above it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSalesmanName() As String
            Get
                ' This returns the stored text directly and fails only when the column holds
                ' DBNull.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.AcSalesmanNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusInvoiceM.AcSalesmanNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcLocationDesc follows the same pattern, and no DBNull check comes before this cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.AcLocationDescColumn),String)
            End Get
            Set
                ' Nothing is trimmed or validated before the value reaches the indexer. Any length
                ' or content limits come from the DataColumn alone.
                Me(Me.tableAcvw_popAcCusInvoiceM.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This AcCompanyID reads from this table's own column object. It is separate from the
        ''' AcCompanyID column used by Acvw_popAcCusInvoiceDRow, even though the names match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.AcCompanyIDColumn),String)
            End Get
            Set
                ' A new value written here changes only this row's column. Nothing in this
                ' property touches any other row.
                Me(Me.tableAcvw_popAcCusInvoiceM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCompanyName is the last of the unguarded String properties in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceM.AcCompanyNameColumn),String)
            End Get
            Set
                ' Like its neighbours, this setter accepts any String and leaves type and length
                ' checks to the DataColumn.
                Me(Me.tableAcvw_popAcCusInvoiceM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null function from here down calls DataRow.IsNull with a column object. It
        ''' looks at the row's value without casting, so it does not throw when the value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentDiscountTypeNull() As Boolean
            ' IsNull tests for DBNull only. An empty string or a zero stored in the column gives
            ' False.
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.DocumentDiscountTypeColumn)
        End Function
        
        ''' <summary>
        ''' Each Set...Null Sub writes Convert.DBNull through the indexer, so the change is tracked
        ''' like any other write and RejectChanges can undo it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentDiscountTypeNull()
            ' Convert.DBNull is DBNull.Value. Afterwards IsDocumentDiscountTypeNull returns True.
            ' If the column disallows nulls, the DataColumn rejects this assignment with
            ' NoNullAllowedException.
            Me(Me.tableAcvw_popAcCusInvoiceM.DocumentDiscountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsRefDocumentNoNull and SetRefDocumentNoNull let code check and clear RefDocumentNo
        ''' without going through a typed getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            ' This returns True only for DBNull. Any stored value, however blank, gives False.
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test with IsDocumentRemarkNull before an untyped read of this column, because the
        ''' indexer returns DBNull.Value for a null, not Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.DocumentRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ExtraRemark1 to ExtraRemark4 each get their own pair. Clearing one of them leaves the
        ''' other three unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DocumentNote follows the same pair pattern. IsDocumentNoteNull is the test to use before
        ''' any untyped read of the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.DocumentNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentYourReferenceNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.DocumentYourReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentYourReferenceNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.DocumentYourReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The ShipTo pairs from here to ShipToAttention each touch one column. To clear a whole
        ''' ship-to block, a caller must call every Set...Null it needs, one by one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToRemarkNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToShipViaNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToShipViaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToShipViaNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToShipViaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The four address lines are separate columns. IsShipToAddress1Null returning False says
        ''' nothing about ShipToAddress2 through ShipToAddress4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToAddress1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToAddress1Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToAddress2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToAddress2Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToAddress3Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToAddress3Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToAddress4Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToAddress4Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToAddress4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ShipToPhone1, ShipToPhone2 and ShipToFax are tested separately, and each Is...Null call
        ''' reads exactly one column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToPhone1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToPhone1Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToPhone2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToPhone2Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToFaxNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToFaxNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ShipToContact1 and ShipToContact2 can be cleared one at a time in either order, and
        ''' neither Set...Null depends on the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToContact1Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToContact1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToContact1Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToContact1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToContact2Null() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToContact2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToContact2Null()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToContact2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ShipToAttention is the last of the ShipTo pairs and works like the rest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShipToAttentionNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.ShipToAttentionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShipToAttentionNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.ShipToAttentionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The CreateBy, CreateDate, EditBy and EditDate pairs follow. For CreateDate, EditBy and
        ''' EditDate, the matching getters above throw StrongTypingException while the column holds
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcvw_popAcCusInvoiceM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            ' This call does no cast, so it cannot throw InvalidCastException even when CreateDate
            ' is DBNull.
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' CreateDate is a Date value type, so its setter can never write a null. This method
            ' is the only way here to clear the column, after which the CreateDate getter throws
            ' StrongTypingException.
            Me(Me.tableAcvw_popAcCusInvoiceM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' This tests the same column the EditBy getter reads. A False result means the
            ' getter's cast gets a stored value rather than DBNull.
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' After this, the EditBy getter throws StrongTypingException until a value is written
            ' again.
            Me(Me.tableAcvw_popAcCusInvoiceM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' When this returns False, the EditDate getter returns the stored date instead of
            ' throwing.
            Return Me.IsNull(Me.tableAcvw_popAcCusInvoiceM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' This clears EditDate. Because the property type is Date, writing Nothing through the
            ' setter would store Date.MinValue, not DBNull.
            Me(Me.tableAcvw_popAcCusInvoiceM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Acvw_popAcCusInvoiceDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, and DataRowBuilder instances come from the table when it
        ''' creates rows, such as in NewRow or during a load. Code outside this assembly cannot New
        ''' a row directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Me.Table is set by the base constructor, so the cast below must follow this call.
            MyBase.New(rb)
            ' The cast is done once here so accessors do not recast Me.Table on every read. It
            ' throws InvalidCastException if the builder belongs to any other table type.
            Me.tableAcvw_popAcCusInvoiceD = CType(Me.Table,Acvw_popAcCusInvoiceDDataTable)
        End Sub
        
        ''' <summary>
        ''' Selected is stored as text. This accessor and every one below it read through
        ''' tableAcvw_popAcCusInvoiceD, which the constructor sets.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Selected() As String
            Get
                ' Selected is a String, not a Boolean. Test it against the exact stored text; a
                ' DBNull here throws InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.SelectedColumn),String)
            End Get
            Set
                ' The text is stored as written, with no change to case or spacing.
                Me(Me.tableAcvw_popAcCusInvoiceD.SelectedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MatchQuantity and ItemBalanceQuantity are both Decimal, so arithmetic between them stays
        ''' in Decimal with no rounding to binary fractions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchQuantity() As Decimal
            Get
                ' Decimal keeps base-10 fractions exact: 0.1 + 0.2 gives 0.3 here, where Double
                ' gives 0.30000000000000004. There is no Try, so a DBNull throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.MatchQuantityColumn),Decimal)
            End Get
            Set
                ' A Decimal keeps its scale. Writing 2.50 and writing 2.5 store equal values that
                ' may print differently.
                Me(Me.tableAcvw_popAcCusInvoiceD.MatchQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemBalanceQuantity() As Decimal
            Get
                ' Like MatchQuantity, this is Decimal and unguarded. Comparing it with
                ' MatchQuantity compares exact values, with no floating-point tolerance needed.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.ItemBalanceQuantityColumn),Decimal)
            End Get
            Set
                ' Subtraction between these values is exact. For example, 10 minus 3.5, read from
                ' the two Decimal properties, gives 6.5 with no residue.
                Me(Me.tableAcvw_popAcCusInvoiceD.ItemBalanceQuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCusInvoiceDID and AcCusInvoiceMID are plain String properties with unguarded getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusInvoiceDID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.AcCusInvoiceDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusInvoiceD.AcCusInvoiceDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusInvoiceMID() As String
            Get
                ' A DBNull in this column throws InvalidCastException from CType, not
                ' StrongTypingException.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.AcCusInvoiceMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusInvoiceD.AcCusInvoiceMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemNo is a whole Integer, unlike ItemDisplaySeq below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusInvoiceD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                ' ItemDisplaySeq is Decimal while ItemNo is Integer. A display sequence can hold a
                ' value such as 1.5, which sorts between 1 and 2. ItemNo cannot hold such a value.
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusInvoiceD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' On the line row AcCompanyID is guarded and throws StrongTypingException on
                ' DBNull. The header row's AcCompanyID has no Try and throws a bare
                ' InvalidCastException, so the same column name fails differently on the two rows.
                Try 
                    ' Only this cast is inside the Try, matching the guarded EditBy getter on
                    ' Acvw_popAcCusInvoiceMRow.
                    Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names table Acvw_popAcCusInvoiceD, which tells which row class
                    ' failed when both have an AcCompanyID column.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'Acvw_popAcCusInvoiceD' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a String column through the indexer does not store DBNull.
                ' Use SetAcCompanyIDNull-style helpers, where they exist, to clear a column.
                Me(Me.tableAcvw_popAcCusInvoiceD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcStockID is unguarded, so a DBNull in it throws InvalidCastException rather than
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusInvoiceD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusInvoiceD.AcStockIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

' Typed DataSet row accessors for a contra-entry header table (AcContraEntryM) and its detail
' table (AcContraEntryD), where each property reads or writes one cell through the DataRow indexer
' using a column object held by the row's typed table. Getters cast the boxed cell value to the
' property's type, so a cell holding DBNull cannot be returned. Wrapped getters turn that failure
' into a StrongTypingException that names the column; unwrapped ones let the InvalidCastException
' pass through. The header row pairs many columns with IsXNull and SetXNull methods, so callers
' test for an empty cell before reading and clear one without touching the getter. Detail rows are
' built from a DataRowBuilder and keep a typed reference to their table for every later access.
Option Strict Off
Option Explicit On

Partial Public Class ims25830AcContraEntryMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcContraEntryMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter turns the EntityName cell into a String, and the setter writes straight
        ''' through the row indexer. The DataTable's column-change events, constraints and row-state
        ''' tracking therefore apply to it as to any DataRow write. DebuggerNonUserCode makes the
        ''' debugger step over these accessor bodies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntityName() As String
            Get
                Try 
                    ' CType from Object to String works for a stored String, but throws
                    ' InvalidCastException when the cell holds DBNull. For example, a row filled
                    ' with no entity name fails here, and that is the case the Catch message
                    ' describes.
                    Return CType(Me(Me.tableAcContraEntryM.EntityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewrapping keeps the original InvalidCastException as the inner exception
                    ' and gives a message naming both column and table. A caller who skipped
                    ' IsEntityNameNull can then tell which field was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityName' in table 'AcContraEntryM' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a String stores it as is, so an empty string is kept as a present
                ' value and IsEntityNameNull still returns False afterwards. To empty the cell,
                ' use SetEntityNameNull.
                Me(Me.tableAcContraEntryM.EntityNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCustomerName follows the same read rule as EntityName: read it only after
        ''' IsAcCustomerNameNull returns False, or expect a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcContraEntryM.AcCustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The wrapped exception replaces the cast failure, so handlers catching
                    ' InvalidCastException around this getter will not see it. They must catch
                    ' StrongTypingException instead.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCustomerName' in table 'AcContraEntryM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcContraEntryM.AcCustomerNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcSupplierName is an independent cell, so setting it neither clears nor checks
        ''' AcCustomerName. A row can carry both names, either one, or neither.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcSupplierName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcContraEntryM.AcSupplierNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' As with the other header name columns, DBNull is the only stored state this
                    ' message reports, even though it would be raised for any InvalidCastException
                    ' from the cast above.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcSupplierName' in table 'AcContraEntryM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcContraEntryM.AcSupplierNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcLocationDesc is read and written as plain text and is not looked up or validated in
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcContraEntryM.AcLocationDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcLocationDesc' in table 'AcContraEntryM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcContraEntryM.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCompanyName uses the same Try/Catch pattern, so an empty cell surfaces as
        ''' StrongTypingException. Call IsAcCompanyNameNull first to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcContraEntryM.AcCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyName' in table 'AcContraEntryM' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the indexer, so a row that is currently being edited
                ' records the change in its proposed version rather than committing it
                ' immediately.
                Me(Me.tableAcContraEntryM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull with the column object avoids a lookup by name. It returns True only for DBNull,
        ''' so an empty string in RefDocumentNo counts as a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            ' Use this check before any code that casts the RefDocumentNo cell, because such a
            ' cast fails on DBNull as the getters in this class show.
            Return Me.IsNull(Me.tableAcContraEntryM.RefDocumentNoColumn)
        End Function
        
        ''' <summary>
        ''' Storing Convert.DBNull, which is the same object as DBNull.Value, marks the cell as
        ''' empty. After this call, IsRefDocumentNoNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            ' Because this is an ordinary indexer write, it raises the same column-change events
            ' and row-state change as assigning any other value.
            Me(Me.tableAcContraEntryM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DocumentRemark has its own null check, so an empty remark does not affect RefDocumentNo
        ''' or DocumentNote.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.DocumentRemarkColumn)
        End Function
        
        ''' <summary>
        ''' Clearing DocumentRemark leaves DocumentNote untouched. The two text cells are tested and
        ''' reset separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcContraEntryM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ExtraRemark1 through ExtraRemark4 each have their own pair. Clearing ExtraRemark1 leaves
        ''' 2 to 4 as they were, and testing one says nothing about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.ExtraRemark1Column)
        End Function
        
        ''' <summary>
        ''' Use this rather than assigning an empty string when the remark should read as absent,
        ''' because IsExtraRemark1Null treats an empty string as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcContraEntryM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcContraEntryM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ExtraRemark3 follows the same pair pattern as the other three remark slots.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcContraEntryM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' With four independent slots, a row can have ExtraRemark4 filled while 1 to 3 are DBNull.
        ''' Callers should therefore not assume the slots fill in order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcContraEntryM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DocumentNote is separate from DocumentRemark, so checking one does not tell whether the
        ''' other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.DocumentNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcContraEntryM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' PostedBy and PostedDate are checked separately, so a row may have one set and the other
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPostedByNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.PostedByColumn)
        End Function
        
        ''' <summary>
        ''' Clearing PostedBy does not clear PostedDate. Code that wants both empty must call
        ''' SetPostedByNull and SetPostedDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPostedByNull()
            Me(Me.tableAcContraEntryM.PostedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check is by DBNull only, so any stored date, including the earliest representable
        ''' one, counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPostedDateNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.PostedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPostedDateNull()
            Me(Me.tableAcContraEntryM.PostedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CreateBy and CreateDate are independent cells. This pair covers only the CreateBy cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcContraEntryM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like PostedDate, the CreateDate check reports only whether the cell holds DBNull, not
        ''' whether the stored date is meaningful.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcContraEntryM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EditBy and EditDate are likewise tested and reset individually.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcContraEntryM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Clearing EditDate marks the cell empty for this row only; other rows in the table are
        ''' untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcContraEntryM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading EntityName, because that getter throws StrongTypingException on
        ''' DBNull instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEntityNameNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.EntityNameColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading EntityName throws until a String is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEntityNameNull()
            Me(Me.tableAcContraEntryM.EntityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This guard is for the AcCustomerName getter above, which throws when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.AcCustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCustomerNameNull()
            Me(Me.tableAcContraEntryM.AcCustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This guard is for AcSupplierName, with the same throw-on-DBNull getter behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcSupplierNameNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.AcSupplierNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcSupplierNameNull()
            Me(Me.tableAcContraEntryM.AcSupplierNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading AcLocationDesc, whose getter wraps the cast and throws on an
        ''' empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcLocationDescNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.AcLocationDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcLocationDescNull()
            Me(Me.tableAcContraEntryM.AcLocationDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading AcCompanyName. It is the last nullable pair in the header row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableAcContraEntryM.AcCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcCompanyNameNull()
            ' Setting DBNull here is the only way this row offers to empty AcCompanyName, because
            ' the setter stores whatever String it is given.
            Me(Me.tableAcContraEntryM.AcCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcContraEntryDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend access means code outside the assembly cannot call this constructor directly, so
        ''' rows come from the table's own row-building path, which supplies the DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caching the typed table lets every property below reach its column objects without
            ' recasting Me.Table. The CType fails if the builder attached the row to any other
            ' table type.
            Me.tableAcContraEntryD = CType(Me.Table,AcContraEntryDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcContraEntryDID() As String
            Get
                ' There is no Try here, so a DBNull in AcContraEntryDID reaches the caller as a
                ' plain InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tableAcContraEntryD.AcContraEntryDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.AcContraEntryDIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcContraEntryMID() As String
            Get
                ' Reading AcContraEntryMID returns just the stored String; this row does not look
                ' up or check any header row from it.
                Return CType(Me(Me.tableAcContraEntryD.AcContraEntryMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.AcContraEntryMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                ' AcCompanyID and AcLocationID on the detail row are plain String cells, written
                ' without checking them against the header row's values.
                Return CType(Me(Me.tableAcContraEntryD.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcContraEntryD.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                ' CType to Integer converts the stored value. A new row that never had ItemNo set
                ' holds DBNull unless the column has a default, and reading it then throws
                ' InvalidCastException.
                Return CType(Me(Me.tableAcContraEntryD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                ' ItemDisplaySeq is a Decimal while ItemNo is an Integer. A stored 1.5 reads back
                ' as 1.5 here, whereas ItemNo holds only whole numbers.
                Return CType(Me(Me.tableAcContraEntryD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentSource() As String
            Get
                Return CType(Me(Me.tableAcContraEntryD.DocumentSourceColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.DocumentSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchType() As String
            Get
                ' MatchType and DocumentSource are free String cells. No set of allowed values is
                ' enforced by these accessors.
                Return CType(Me(Me.tableAcContraEntryD.MatchTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.MatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentNo() As String
            Get
                Return CType(Me(Me.tableAcContraEntryD.MatchDocumentNoColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.MatchDocumentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentDate() As Date
            Get
                ' Date is a value type, so a DBNull MatchDocumentDate cannot be cast and throws
                ' InvalidCastException. The getter has no Try, so that exception passes straight
                ' through.
                Return CType(Me(Me.tableAcContraEntryD.MatchDocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcContraEntryD.MatchDocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentCurrencyRate() As Decimal
            Get
                ' The rate is returned exactly as stored. No conversion between the ItemCurrency
                ' and ItemLocal amounts happens in this row, so callers must keep those cells
                ' consistent themselves.
                Return CType(Me(Me.tableAcContraEntryD.MatchDocumentCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.MatchDocumentCurrencyRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other Match columns, this getter wraps its cast, so an empty cell raises
        ''' StrongTypingException instead of InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentAcLocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcContraEntryD.MatchDocumentAcLocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is built from two literals joined with & across a line
                    ' continuation. The resulting text is a single sentence ending in a full stop.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentAcLocationID' in table 'AcContraEntryD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcContraEntryD.MatchDocumentAcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentCardID() As String
            Get
                ' DocumentCardID is read without a Try, so DBNull surfaces as
                ' InvalidCastException.
                Return CType(Me(Me.tableAcContraEntryD.DocumentCardIDColumn),String)
            End Get
            Set
                Me(Me.tableAcContraEntryD.DocumentCardIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyOriginalAmount() As Decimal
            Get
                ' Each ItemCurrency amount reads and writes its own Decimal cell with no
                ' arithmetic. For example, setting ItemCurrencyOffsetAmount to 40 leaves
                ' ItemCurrencyBalanceAmount unchanged until a caller writes it too.
                Return CType(Me(Me.tableAcContraEntryD.ItemCurrencyOriginalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemCurrencyOriginalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyOffsetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcContraEntryD.ItemCurrencyOffsetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemCurrencyOffsetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyBalanceAmount() As Decimal
            Get
                ' The balance is stored, not computed, so after Original = 100 and Offset = 40
                ' this still returns whatever was last written, not 60.
                Return CType(Me(Me.tableAcContraEntryD.ItemCurrencyBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemCurrencyBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalOriginalAmount() As Decimal
            Get
                ' The local-currency amounts mirror the three ItemCurrency ones but are not
                ' derived from MatchDocumentCurrencyRate here, so a changed rate leaves them as
                ' they were.
                Return CType(Me(Me.tableAcContraEntryD.ItemLocalOriginalAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemLocalOriginalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalOffsetAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcContraEntryD.ItemLocalOffsetAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemLocalOffsetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalBalanceAmount() As Decimal
            Get
                ' ItemLocalBalanceAmount, like its currency counterpart, is a stored value the
                ' caller must keep in step with the original and offset cells.
                Return CType(Me(Me.tableAcContraEntryD.ItemLocalBalanceAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemLocalBalanceAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemExchangeGainAmount() As Decimal
            Get
                ' Gain, loss and the combined GainLoss figure are three independent cells. Writing
                ' a gain of 5 and a loss of 2 does not set ItemExchangeGainLossAmount to 3.
                Return CType(Me(Me.tableAcContraEntryD.ItemExchangeGainAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemExchangeGainAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemExchangeLossAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcContraEntryD.ItemExchangeLossAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemExchangeLossAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemExchangeGainLossAmount() As Decimal
            Get
                ' The combined amount is read as stored, so a nonzero gain and loss can coexist
                ' with any GainLoss value the caller wrote.
                Return CType(Me(Me.tableAcContraEntryD.ItemExchangeGainLossAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcContraEntryD.ItemExchangeGainLossAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcTaxIDRealizedGainLoss() As String
            Get
                ' This getter is wrapped because the cell may hold DBNull; an empty value surfaces
                ' as StrongTypingException naming AcTaxIDRealizedGainLoss.
                Try 
                    Return CType(Me(Me.tableAcContraEntryD.AcTaxIDRealizedGainLossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcTaxIDRealizedGainLoss' in table 'AcContraEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcContraEntryD.AcTaxIDRealizedGainLossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    ' ItemRemark1 follows the same wrapped pattern, so read it only when the cell
                    ' holds a String.
                    Return CType(Me(Me.tableAcContraEntryD.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'AcContraEntryD' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the given String unchanged, so an empty string stays distinct
                ' from DBNull in this cell.
                Me(Me.tableAcContraEntryD.ItemRemark1Column) = value
            End Set
        End Property
        
    End Class
    
End Class

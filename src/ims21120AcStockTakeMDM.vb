' Wraps rows of three DataSet tables in typed properties: rows from the file table and the master
' table, plus a third row class that only has a constructor. Each row reaches its columns through
' a reference to its owning typed DataTable, and every property reads or writes one cell through
' the DataRow indexer with that table's column object. Getters for columns that may hold DBNull
' turn the failed cast into StrongTypingException, so callers should test the matching IsXNull
' function before reading and use SetXNull to clear a cell. Getters without that guard let
' InvalidCastException escape on a DBNull cell. Option Strict Off allows implicit narrowing and
' late binding in this file, but every accessor still casts explicitly with CType.
Option Strict Off
Option Explicit On

Partial Public Class ims21120AcStockTakeMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStockTakeFileRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter reads the cell through the owning table's CreateBy column object. When the
        ''' cell holds DBNull, the String cast throws InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original kept as InnerException. Call IsCreateByNull
        ''' first to avoid the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeFile.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The catch handles every InvalidCastException, so this message names DBNull
                    ' whatever made the cast fail; the real cause stays reachable through
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockTakeFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer converts the value to the column's
                ' DataType and raises the table's ColumnChanging and ColumnChanged events. For an
                ' Unchanged row outside BeginEdit, it also moves RowState to Modified.
                Me(Me.tableAcStockTakeFile.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a DBNull cell has no value to cast to and the getter reports
        ''' StrongTypingException instead. After SetCreateDateNull, for example, every read throws
        ''' until a date is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeFile.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockTakeFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a Date puts a value in the cell, so IsCreateDateNull returns False from
                ' then on until SetCreateDateNull clears it.
                Me(Me.tableAcStockTakeFile.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull guard as CreateBy but on the EditBy column; the creator and editor cells are
        ''' independent, so one can be DBNull while the other holds a name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeFile.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockTakeFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeFile.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guards the EditDate cell the same way as CreateDate; reading it on a row whose EditDate
        ''' was never set throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeFile.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockTakeFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeFile.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no Try block, so a DBNull cell surfaces as a plain InvalidCastException
        ''' rather than StrongTypingException. Reading requires the cell to hold an Integer; a
        ''' stored 7 reads back as 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcStockTakeFile.StampColumn),Integer)
            End Get
            Set
                ' The indexer converts the value to the column's type and throws ArgumentException
                ' when it cannot store it.
                Me(Me.tableAcStockTakeFile.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True only when the cell holds DBNull, so this is the check to
        ''' make before working with the FileAttachment cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeFile.FileAttachmentColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull (DBNull.Value) through the indexer, so clearing is recorded as an
        ''' ordinary edit with the same column-change events. Afterwards IsFileAttachmentNull
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileAttachmentNull()
            Me(Me.tableAcStockTakeFile.FileAttachmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the CreateBy getter: True means that getter would throw
        ''' StrongTypingException, and False means it returns the stored string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeFile.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Clears CreateBy to DBNull, after which IsCreateByNull reports True and the getter throws
        ''' until a new value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcStockTakeFile.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading CreateDate, because a True result means the Date getter would
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeFile.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' Puts the CreateDate cell back to DBNull as a tracked row change, not by removing any
        ''' value from storage directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcStockTakeFile.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the EditBy getter would throw StrongTypingException for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeFile.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Clears EditBy to DBNull without touching CreateBy or either date cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcStockTakeFile.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the EditDate getter would throw; check this before reading EditDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeFile.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Returns EditDate to DBNull through the indexer, so RowState and the change events behave
        ''' as for any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcStockTakeFile.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcStockTakeMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and then used by every accessor to reach its column objects,
        ''' so the row does not recast Me.Table on each read or write.
        ''' </summary>
        Private tableAcStockTakeM As AcStockTakeMDataTable
        
        ''' <summary>
        ''' Friend and taking a DataRowBuilder, which only a DataTable supplies, so rows of this
        ''' type come from the owning table, for instance through NewRow or when rows are loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table, so Me.Table is already
            ' set when the next line casts it.
            MyBase.New(rb)
            ' Throws InvalidCastException if the table that built the row is not an
            ' AcStockTakeMDataTable; every accessor below depends on this field.
            Me.tableAcStockTakeM = CType(Me.Table,AcStockTakeMDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter has no Try block, so it needs a value in the cell; DBNull here raises
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockTakeMID() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.AcStockTakeMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.AcStockTakeMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain cast with no DBNull guard; the setter stores the text as given and checks nothing
        ''' against AcLocationDesc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.AcLocationIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Date read, so a DBNull cell throws InvalidCastException from the getter rather
        ''' than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Return CType(Me(Me.tableAcStockTakeM.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcStockTakeM.DocumentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-10 values exactly, so a stored 12.50 reads back as 12.50 with no
        ''' binary rounding. The getter only casts and does no calculation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalCost() As Decimal
            Get
                Return CType(Me(Me.tableAcStockTakeM.DocumentTotalCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockTakeM.DocumentTotalCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored separately from DocumentTotalCost. Nothing in this class keeps the two totals
        ''' consistent with each other or with any other rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcStockTakeM.DocumentTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcStockTakeM.DocumentTotalPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like the audit fields: a DBNull reference number becomes StrongTypingException,
        ''' so check IsRefDocumentNoNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard pattern as RefDocumentNo; use IsDocumentRemarkNull to tell an absent remark
        ''' apart before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExtraRemark1 through ExtraRemark4 each guard their own cell and have their own IsNull
        ''' and SetNull pair, so any subset can be DBNull independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.ExtraRemark1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as ExtraRemark1, applied to the second extra remark cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.ExtraRemark2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as ExtraRemark1, applied to the third extra remark cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.ExtraRemark3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as ExtraRemark1, applied to the fourth extra remark cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.ExtraRemark4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read; DocumentNote and DocumentRemark are separate cells, and clearing one
        ''' leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.DocumentNoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a String, not a Boolean. The getter returns whatever text the cell stores with
        ''' no interpretation, and a DBNull cell raises InvalidCastException without wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsCancel() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.IsCancelColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.IsCancelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like IsCancel, a String cell read with an unguarded cast; the two flags are stored and
        ''' changed independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsHold() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.IsHoldColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.IsHoldColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The master row's CreateBy guards its own table's column, separately from the file row
        ''' property of the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull cell turns into StrongTypingException; test IsCreateDateNull first when the
        ''' creation date may be unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of the editor name; IsEditByNull tells whether this would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Date read; on a row with no recorded edit, this throws unless IsEditDateNull is
        ''' checked first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStockTakeM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStockTakeM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStockTakeM.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded Integer read as the file row's Stamp, but on this table's own column; the
        ''' two rows keep separate values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcStockTakeM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcStockTakeM.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored on the row beside AcLocationID. The setter does not look up one from the other,
        ''' so they change only when both are assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read; a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept in its own cell apart from AcCompanyID and not derived from it; the setter stores
        ''' the text as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded like the other ID columns, so the cell must hold a value before the getter is
        ''' called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockDepartmentID() As String
            Get
                Return CType(Me(Me.tableAcStockTakeM.AcStockDepartmentIDColumn),String)
            End Get
            Set
                Me(Me.tableAcStockTakeM.AcStockDepartmentIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True means the RefDocumentNo getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.RefDocumentNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears the reference number to DBNull as a tracked edit, so RowState changes as it would
        ''' for any assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcStockTakeM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading DocumentRemark; True means the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.DocumentRemarkColumn)
        End Function
        
        ''' <summary>
        ''' Returns DocumentRemark to DBNull without touching DocumentNote.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcStockTakeM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the ExtraRemark1 cell holds DBNull and its getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.ExtraRemark1Column)
        End Function
        
        ''' <summary>
        ''' Clears only ExtraRemark1; the other three extra remark cells keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcStockTakeM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the ExtraRemark2 getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.ExtraRemark2Column)
        End Function
        
        ''' <summary>
        ''' Sets ExtraRemark2 to DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcStockTakeM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the ExtraRemark3 getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.ExtraRemark3Column)
        End Function
        
        ''' <summary>
        ''' Sets ExtraRemark3 to DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcStockTakeM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the ExtraRemark4 getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.ExtraRemark4Column)
        End Function
        
        ''' <summary>
        ''' Sets ExtraRemark4 to DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcStockTakeM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading DocumentNote; True means the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.DocumentNoteColumn)
        End Function
        
        ''' <summary>
        ''' Returns DocumentNote to DBNull as an ordinary row edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcStockTakeM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the master row's CreateBy getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.CreateByColumn)
        End Function
        
        ''' <summary>
        ''' Clears the master row's CreateBy only; the file row's CreateBy is a different cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcStockTakeM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the CreateDate getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.CreateDateColumn)
        End Function
        
        ''' <summary>
        ''' Sets CreateDate to DBNull; the getter throws until a date is stored again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcStockTakeM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the EditBy getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Sets EditBy to DBNull through the indexer, with the same change events as an assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcStockTakeM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means the EditDate getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcStockTakeM.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Sets EditDate to DBNull, leaving CreateDate and the other audit cells unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcStockTakeM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcPostingStockTakeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend and taking a DataRowBuilder, so only the owning table creates these rows, as with
        ''' the master row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to the builder's table first, so Me.Table is available for the cast
            ' that follows.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row was built by a table that is not an
            ' AcPostingStockTakeDataTable.
            Me.tableAcPostingStockTake = CType(Me.Table,AcPostingStockTakeDataTable)
        End Sub
        
    End Class
    
End Class

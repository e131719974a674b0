' Provides strongly typed row accessors for three tables of a member-point adjustment data set: a
' file table, a header table (M) and a detail table (D), whose rows each carry an
' AcMemberPointAdjustmentMID column. Each row class reads and writes its cells through the DataRow
' indexer, using column objects taken from its owning typed table, which the row caches when it is
' constructed. Columns that may be empty have guarded getters. These turn the InvalidCastException
' raised by casting DBNull into a StrongTypingException that names the column, and they come with
' IsXNull/SetXNull pairs that callers should test before reading. Columns without that pairing,
' such as the IDs, Stamp and DocumentDate, use plain casts and are read as if they always hold a
' value.
Option Strict Off
Option Explicit On

Partial Public Class ims22950AcMemberPointOpeningMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcMemberPointAdjustmentFileRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter casts the stored value straight to Date. When the cell holds DBNull the cast
        ''' raises InvalidCastException, and the Catch rewraps it so callers see a
        ''' StrongTypingException naming CreateDate and its table, with the cast failure kept as the
        ''' inner exception. Call IsCreateDateNull first to avoid the throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' Indexing the row by DataColumn returns the Default version of the cell. That
                    ' is the proposed value while the row is inside BeginEdit, otherwise the
                    ' current one. A deleted row throws from the indexer before the cast is
                    ' reached.
                    Return CType(Me(Me.tableAcMemberPointAdjustmentFile.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated here. Other failures raised by the
                    ' indexer, such as DeletedRowInaccessibleException, pass through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcMemberPointAdjustmentFile' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer lets the DataColumn validate the value and raises
                ' the table's column-change events. Because the parameter is a Date, assigning
                ' Nothing stores 1 January 0001 rather than DBNull. Clearing the cell needs
                ' SetCreateDateNull.
                Me(Me.tableAcMemberPointAdjustmentFile.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under VB conversion rules, casting DBNull to String also raises InvalidCastException. So
        ''' an empty EditBy throws StrongTypingException instead of returning Nothing or an empty
        ''' string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentFile.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcMemberPointAdjustmentFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentFile.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same guarded pattern as CreateDate and is backed by IsEditDateNull and
        ''' SetEditDateNull below, so an edit time can be recorded and later cleared again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentFile.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcMemberPointAdjustmentFile' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentFile.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the audit fields, Stamp has no Try/Catch and no IsStampNull/SetStampNull pair. A
        ''' DBNull in this column therefore surfaces as a bare InvalidCastException from the cast,
        ''' and the accessors assume the column always holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                ' CType from Object to Integer works on the boxed cell value. With Option Strict
                ' Off the conversion is resolved at run time rather than checked at compile time.
                Return CType(Me(Me.tableAcMemberPointAdjustmentFile.StampColumn),Integer)
            End Get
            Set
                ' The setter stores the given integer as it is. This class neither increments nor
                ' compares Stamp, so whatever value it should hold is decided by the code that
                ' assigns it.
                Me(Me.tableAcMemberPointAdjustmentFile.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull with a DataColumn tests the Default version of the cell for DBNull without
        ''' casting, so it is the non-throwing way to probe FileAttachment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileAttachmentNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentFile.FileAttachmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileAttachmentNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it goes through the
            ' indexer like any other assignment, so after this call IsFileAttachmentNull returns
            ' True and the row is marked Modified if it was Unchanged.
            Me(Me.tableAcMemberPointAdjustmentFile.FileAttachmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, on a row whose CreateBy cell holds DBNull this returns True. After a name
        ''' is assigned it returns False, and SetCreateByNull brings it back to True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentFile.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcMemberPointAdjustmentFile.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This pairs with the CreateDate getter: True here means reading CreateDate would throw
        ''' StrongTypingException rather than return a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentFile.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcMemberPointAdjustmentFile.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True here means the EditBy getter would throw. False means it holds some string, which
        ''' may have been written by either the property or the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentFile.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcMemberPointAdjustmentFile.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentFile.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull this way is the only route through the typed API to an empty EditDate,
        ''' because the Date setter cannot carry a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcMemberPointAdjustmentFile.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcMemberPointAdjustmentMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table is captured once in the constructor. Every accessor below reads its
        ''' column objects from this field, so the row never has to re-cast Me.Table on each
        ''' property access.
        ''' </summary>
        Private tableAcMemberPointAdjustmentM As AcMemberPointAdjustmentMDataTable
        
        ''' <summary>
        ''' The framework supplies the DataRowBuilder when the owning table builds a new row. This
        ''' constructor is Friend, so it cannot be called from outside the assembly, and new rows
        ''' are obtained from the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first. It binds the row to its table, and Me.Table is
            ' what the next line casts.
            MyBase.New(rb)
            ' The cast succeeds only when the owning table is an
            ' AcMemberPointAdjustmentMDataTable. Any other table type makes row construction fail
            ' with InvalidCastException, before any accessor can be used.
            Me.tableAcMemberPointAdjustmentM = CType(Me.Table,AcMemberPointAdjustmentMDataTable)
        End Sub
        
        ''' <summary>
        ''' This row has eight columns with unguarded getters and no IsNull pair:
        ''' AcMemberPointAdjustmentMID, AcMemberPointAdjustmentMDocNo, DocumentDate, AcLocationID,
        ''' Stamp, AcCompanyID, AcLocationDesc and AcCompanyName. They are read as if never null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentMID() As String
            Get
                ' A DBNull here raises InvalidCastException straight from the cast, not the
                ' StrongTypingException used by the guarded columns. Code catching only
                ' StrongTypingException will miss it.
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentMDocNo() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMDocNoColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcMemberPointAdjustmentMDocNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a plain Date cast, so an empty cell throws InvalidCastException. As with the
        ''' other Date setters, assigning Nothing stores 1 January 0001 because Nothing converts to
        ''' the Date default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                ' The value comes back exactly as stored, with no adjustment of time part or kind.
                ' Comparisons against other dates therefore see whatever time of day was written.
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.DocumentDateColumn),Date)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.DocumentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcLocationIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is guarded because DocumentRemark may be DBNull, in which case reading it
        ''' throws StrongTypingException. Test IsDocumentRemarkNull first, for example to show a
        ''' blank remark instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.DocumentRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split with & and a line continuation only to keep the
                    ' line short. The two parts join into one constant at compile time, so the
                    ' text reads "is DBNull." as in the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentRemark' in table 'AcMemberPointAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.DocumentRemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The audit columns CreateBy, CreateDate, EditBy and EditDate use the same guarded getters
        ''' and null pairs as on the file row. Code that fills or clears audit data can therefore
        ''' treat header and file rows the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcMemberPointAdjustmentM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same contract as the file row's Stamp: an unguarded Integer cast with
        ''' no null pair, so an empty cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefDocumentNo is guarded like the remark columns and backed by IsRefDocumentNoNull and
        ''' SetRefDocumentNoNull. An empty value throws StrongTypingException when read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.RefDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefDocumentNo' in table 'AcMemberPointAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.RefDocumentNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExtraRemark1 to ExtraRemark4 share one pattern. Each getter throws a
        ''' StrongTypingException naming its own column when empty, and each has its own Is/Set Null
        ''' pair, so clearing one leaves the other three untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark1' in table 'AcMemberPointAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark2' in table 'AcMemberPointAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark3' in table 'AcMemberPointAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtraRemark4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtraRemark4' in table 'AcMemberPointAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DocumentNote is another optional text column with its own guard. It is kept separately
        ''' from DocumentRemark, so setting or clearing one does not affect the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcMemberPointAdjustmentM.DocumentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentNote' in table 'AcMemberPointAdjustmentM' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.DocumentNoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCompanyID is required in the same way as AcLocationID: it has an unguarded String cast
        ''' and no null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The description columns are stored on the row beside their IDs. Changing AcLocationID
        ''' does not update AcLocationDesc, so each must be set separately to keep them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcCompanyName is likewise independent of AcCompanyID. Nothing in this class derives one
        ''' from the other, and an empty cell here throws InvalidCastException when read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentM.AcCompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentM.AcCompanyNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a header stored without a remark this returns True, and the DocumentRemark getter
        ''' would throw. Once any string is assigned it returns False until SetDocumentRemarkNull
        ''' runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentRemarkNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.DocumentRemarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentRemarkNull()
            Me(Me.tableAcMemberPointAdjustmentM.DocumentRemarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reading CreateBy is safe only when this returns False. The getter itself performs no
        ''' check beyond translating the cast failure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcMemberPointAdjustmentM.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcMemberPointAdjustmentM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcMemberPointAdjustmentM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcMemberPointAdjustmentM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading RefDocumentNo, because True means that getter would throw
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefDocumentNoNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.RefDocumentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefDocumentNoNull()
            Me(Me.tableAcMemberPointAdjustmentM.RefDocumentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each ExtraRemark probe checks only its own column. A caller that needs all four must
        ''' test each one, since a filled ExtraRemark1 says nothing about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark1Null() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.ExtraRemark1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark1Null()
            Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark2Null() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.ExtraRemark2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark2Null()
            Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark3Null() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.ExtraRemark3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark3Null()
            Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExtraRemark4Null() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.ExtraRemark4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExtraRemark4Null()
            Me(Me.tableAcMemberPointAdjustmentM.ExtraRemark4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DocumentNote, like the remark columns, can be empty, so this is the way to check it
        ''' without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentNoteNull() As Boolean
            Return Me.IsNull(Me.tableAcMemberPointAdjustmentM.DocumentNoteColumn)
        End Function
        
        ''' <summary>
        ''' After this call, DocumentNote reads throw until a new string is assigned. The cleared
        ''' value stays a pending change on the row, marking it Modified if it was Unchanged, until
        ''' AcceptChanges or RejectChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentNoteNull()
            Me(Me.tableAcMemberPointAdjustmentM.DocumentNoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcMemberPointAdjustmentDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The construction sequence matches the header row: the base constructor runs first, then
        ''' the typed table is cached for the accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every detail accessor depends on this assignment. A row attached to a table of
            ' another type fails here with InvalidCastException.
            Me.tableAcMemberPointAdjustmentD = CType(Me.Table,AcMemberPointAdjustmentDDataTable)
        End Sub
        
        ''' <summary>
        ''' Both detail columns are unguarded strings. AcMemberPointAdjustmentMID shares its name
        ''' with the header's ID column, but nothing in this class checks that the value exists in
        ''' any header row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentMID() As String
            Get
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcMemberPointAdjustmentDID() As String
            Get
                ' A DBNull in the detail's own ID surfaces as InvalidCastException, because no
                ' IsNull pair or StrongTypingException guard exists for either detail column.
                Return CType(Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcMemberPointAdjustmentD.AcMemberPointAdjustmentDIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

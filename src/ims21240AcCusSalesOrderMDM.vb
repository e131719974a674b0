' Typed accessors for a row of the AcCusSalesOrderDOpticalContactLens table. Each property reads
' or writes a single column of the underlying DataRow, using the table's column objects. A getter
' converts the stored cell to the property's type and turns a DBNull cell into a
' StrongTypingException that names the column; a setter hands its value to the row indexer
' unchanged. The columns come in parallel groups (a plain Right and Left set, a Read set and a
' Final set), and each property works on its own column only. No call order is needed, but callers
' must test a column for null before reading it.
Option Strict Off
Option Explicit On

Partial Public Class ims21240AcCusSalesOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCusSalesOrderDOpticalContactLensRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors, so a
        ''' StrongTypingException seems to come from the calling line. GeneratedCode marks this as
        ''' TypedDataSetGenerator output, which is rewritten when the dataset is regenerated, so
        ''' hand-written members belong in a separate Partial file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISCL() As Integer
            Get
                ' Only InvalidCastException is translated here. Other row errors pass through as
                ' they are, such as DeletedRowInaccessibleException when reading a Deleted row.
                Try 
                    ' A DBNull cell cannot be cast to Integer, so it ends in the Catch. There is
                    ' no default of 0, and a cell holding 90 returns 90.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across lines with the & operator and joins to
                    ' "... is DBNull." at run time. A text search of the source for the whole
                    ' phrase will miss it, although the text in logs is complete. The cast error
                    ' is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISCL' in table 'AcCusSalesOrderDOpticalContactLens' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises ColumnChanging and ColumnChanged on the table
                ' and can move an Unchanged row to Modified. The column itself decides whether it
                ' accepts the value.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightAXISCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightCOLCL is the first String property here. Text keeps its case and spacing through
        ''' the getter, because a String cell passes through CType with no trimming or other change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLCL() As String
            Get
                ' A String property still throws on DBNull. It never yields Nothing or an empty
                ' string, so callers should test DataRow.IsNull on the column before reading.
                Try 
                    ' With Option Strict Off, CType on an Object goes through the Visual Basic
                    ' runtime conversion. DBNull has no String conversion there, which is what
                    ' sends it to the Catch.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' DataException around row access also catches a missing RightCOLCL.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLCL' in table 'AcCusSalesOrderDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Assigning a String leaves any DBNull test on this column to the caller; this
                ' setter does not check the value.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightCOLCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To read the value held before the last edit, a caller must use the row indexer with
        ''' DataRowVersion.Original. RightBCCL, like every property here, reads only the default
        ''' version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCCL() As Decimal
            Get
                ' The indexer returns the row's default version. While an edit begun with
                ' BeginEdit is open, that is the proposed value, so a pending change shows up here
                ' before EndEdit.
                Try 
                    ' The cell is returned as a Decimal without rounding, so a stored 8.60 comes
                    ' back with its scale as stored.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Same DBNull rule as the other decimal columns: a missing base-curve value
                    ' throws rather than reading as 0.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCCL' in table 'AcCusSalesOrderDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Because the property type is Decimal, assigning Nothing in Visual Basic stores
                ' 0D, not DBNull. Clearing the cell needs a direct write of DBNull.Value to the
                ' column through the row indexer.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightBCCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightDIACL has the same read and write shape as RightBCCL. Its value travels as a boxed
        ''' Object on both paths, because the DataRow indexer is typed as Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIACL() As Decimal
            Get
                ' Nothing is cached in the row object. The column lookup and conversion run again
                ' on each read, so a change made through another reference to the same row is seen
                ' at once.
                Try 
                    ' CType converts the boxed Decimal held in the cell, so a cell holding 14.2D
                    ' returns 14.2D.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Every property here throws the same exception type, so the column name in
                    ' the message is what tells these failures apart.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIACL' in table 'AcCusSalesOrderDOpticalContactLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer, not this setter, enforces the column's rules. A ReadOnly
                ' column throws ReadOnlyException, and a value that breaks a unique constraint
                ' throws ConstraintException while constraints are enforced.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightDIACLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightNearAddCL is Decimal like the measurement columns. Negative and positive values
        ''' both pass through, and the property places no sign or range rule on them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightNearAddCL() As Decimal
            Get
                Try 
                    ' A zero add and a missing add differ. 0 is returned as 0D, while DBNull
                    ' throws, so callers that treat no add as zero must check IsNull first.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Here the literal breaks just before "is DBNull."; each column's message
                    ' splits at a different point but joins to the same form.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightNearAddCL' in table 'AcCusSalesOrderDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing to a Deleted row throws DeletedRowInaccessibleException from the
                ' indexer. A detached row, one not yet added to the table's Rows, accepts the
                ' write.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightNearAddCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftSPHCL is Decimal, so a value such as -2.25 reads back exactly as -2.25, with no
        ''' binary rounding of the kind Double would bring.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHCL() As Decimal
            Get
                Try 
                    ' The Left* columns mirror the Right* ones one for one. Reading one eye never
                    ' falls back to the other.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Throwing a new exception starts a fresh stack trace at this getter. The
                    ' point where the cast failed survives only through InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHCL' in table 'AcCusSalesOrderDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' The setter returns only after the indexer finishes, including any ColumnChanged
                ' handlers on the table. An exception thrown by such a handler therefore reaches
                ' the caller of LeftSPHCL.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftSPHCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftCYLCL is Decimal. A value of -0.75 is stored and read as -0.75, and 0D reads as 0D
        ''' rather than as missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLCL' in table 'AcCusSalesOrderDOpticalContactLens' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' This setter changes only its own cell. Nothing in the class keeps Left and Right
                ' values in step.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCYLCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftAXISCL returns Integer, so a whole number such as 180 round-trips exactly. The
        ''' setter boxes the value as Int32 before the row stores it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISCL() As Integer
            Get
                Try 
                    ' This axis column is read as Integer, like RightAXISCL. A DBNull axis throws
                    ' instead of reading as 0.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISCL' in table 'AcCusSalesOrderDOpticalContactLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to LeftAXISCL stores 0, not DBNull, because Visual Basic turns
                ' Nothing into the Integer default before the setter runs. The 0 then reads back
                ' as 0 and never throws.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftAXISCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftCOLCL holds text. An empty string written here is a stored value and reads back as
        ''' an empty string; only a DBNull cell throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLCL() As String
            Get
                Try 
                    ' Colour on the left eye follows the String rule above: DBNull throws and is
                    ' not treated as blank.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLCL' in table 'AcCusSalesOrderDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCOLCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftBCCL reads its own column, separate from RightBCCL, so the two can differ on the
        ''' same row, for example 8.6 and 8.4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCCL() As Decimal
            Get
                ' Inside an open edit this shows the proposed LeftBCCL. After CancelEdit it shows
                ' the earlier current value again, because the indexer reads the default version
                ' each time.
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCCL' in table 'AcCusSalesOrderDOpticalContactLens' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' RowState changes only through the indexer. This setter calls neither
                ' AcceptChanges nor RejectChanges, so the change stays pending until the caller or
                ' the table accepts it.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftBCCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftDIACL completes the plain Left group of Decimal columns. Like the others, it throws
        ''' rather than returning 0 when the cell is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIACL' in table 'AcCusSalesOrderDOpticalContactLens' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftDIACLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftNearAddCL is separate from RightNearAddCL. A row can hold an add on one side and
        ''' DBNull on the other, and then only the empty side's getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftNearAddCL' in table 'AcCusSalesOrderDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' As with the other Decimal setters, assigning Nothing writes 0D here. That later
                ' reads back as a zero add rather than as missing.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftNearAddCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightSPHReadCL starts the Read group, which sits beside the plain Right and Left columns
        ''' under separate names. Each Read property has its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightSPHReadCL() As Decimal
            Get
                Try 
                    ' A DBNull reading sphere throws even when the plain RightSPHCL on the same
                    ' row holds a value, because each column is checked on its own.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightSPHReadCL' in table 'AcCusSalesOrderDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes to RightSPHReadCLColumn only. RightSPHCL on the same row keeps
                ' whatever it held before.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightSPHReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightCYLReadCL is Decimal, so a value such as -1.25 stored here reads back as -1.25
        ''' exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCYLReadCL() As Decimal
            Get
                ' Each read converts the cell afresh, so a caller that reads this property in a
                ' loop pays for the lookup and conversion every time.
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCYLReadCL' in table 'AcCusSalesOrderDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightCYLReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightAXISReadCL is Integer like the plain axis columns. A value such as 45 round-trips
        ''' exactly, and no fractional part can be written through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightAXISReadCL() As Integer
            Get
                Try 
                    ' The reading axis is Integer, like the other axis columns. The same
                    ' DBNull-to-StrongTypingException rule applies.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightAXISReadCL' in table 'AcCusSalesOrderDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0 rather than DBNull, as with the other Integer
                ' setters.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightAXISReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightCOLReadCL is the Read group's right-side text column. Its getter and setter work
        ''' like RightCOLCL's, but on a separate column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightCOLReadCL() As String
            Get
                Try 
                    ' The reading colour follows the String rule: DBNull throws and is never
                    ' returned as Nothing.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightCOLReadCL' in table 'AcCusSalesOrderDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightCOLReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RightBCReadCL returns the Decimal unchanged. A caller comparing it with 8.6D gets exact
        ''' decimal equality, with no tolerance needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightBCReadCL' in table 'AcCusSalesOrderDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightBCReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every Decimal setter in the class, this one included, passes its value on without
        ''' checks, so the note in the setter below holds for each of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RightDIAReadCL' in table 'AcCusSalesOrderDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' The setter passes the Decimal through unchanged. Any precision limit is the
                ' column's concern, not this property's.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.RightDIAReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftSPHReadCL opens the Left part of the Read group and reads only its own column.
        ''' DBNull here throws even when LeftSPHCL holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftSPHReadCL() As Decimal
            Get
                Try 
                    ' If a row's Read columns are all DBNull, every Read getter throws. Code that
                    ' shows these fields must guard each one with IsNull separately.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftSPHReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftSPHReadCL' in table 'AcCusSalesOrderDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftSPHReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftCYLReadCL is Decimal. For example, -0.5 reads back as -0.5, and 0D reads as 0D
        ''' rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCYLReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCYLReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCYLReadCL' in table 'AcCusSalesOrderDOpticalContactLens' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Like the other setters, this write depends on the row's state. A Deleted row
                ' throws from the indexer before any value is stored.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCYLReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftAXISReadCL stores whole numbers only, so writing 179 stores 179. Under Option Strict
        ''' Off, assigning a Decimal converts it implicitly with banker's rounding: 179.5 becomes
        ''' 180 and 178.5 becomes 178.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftAXISReadCL() As Integer
            Get
                Try 
                    ' The left reading axis is read as Integer. Missing values throw
                    ' StrongTypingException with the cast error inside.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftAXISReadCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftAXISReadCL' in table 'AcCusSalesOrderDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftAXISReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftCOLReadCL is the Read group's left-side text column. An empty string is a stored
        ''' value and reads back as empty, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftCOLReadCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCOLReadCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftCOLReadCL' in table 'AcCusSalesOrderDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftCOLReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftBCReadCL is read and written like LeftBCCL but through LeftBCReadCLColumn, so the
        ''' two values can differ on one row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftBCReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftBCReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftBCReadCL' in table 'AcCusSalesOrderDOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftBCReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LeftDIAReadCL ends the Read group. The Final group follows with the same per-column
        ''' pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeftDIAReadCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftDIAReadCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeftDIAReadCL' in table 'AcCusSalesOrderDOpticalContactLens' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.LeftDIAReadCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalRightSPHCL begins the Final group. These columns are set only through their own
        ''' setters; this class never fills them from the plain or Read columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightSPHCL() As Decimal
            Get
                Try 
                    ' A DBNull Final value throws even when the matching plain and Read cells hold
                    ' numbers. No getter falls back to an earlier group.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightSPHCL' in table 'AcCusSalesOrderDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightSPHCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalRightCYLCL is Decimal, so -1.75 written here reads back as -1.75 exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCYLCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCYLCL' in table 'AcCusSalesOrderDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightCYLCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalRightAXISCL takes only Integer through its setter, so a fractional value is
        ''' converted before the setter runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightAXISCL() As Integer
            Get
                Try 
                    ' The final axis is read as Integer, like every other axis column here.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightAXISCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightAXISCL' in table 'AcCusSalesOrderDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing assigned here is stored as 0, as with every Integer setter in the class.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightAXISCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalRightCOLCL is the Final group's right-side text column and behaves like the other
        ''' String properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightCOLCL() As String
            Get
                Try 
                    ' The final colour follows the String rule: DBNull throws, so test IsNull
                    ' before reading.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightCOLCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightCOLCL' in table 'AcCusSalesOrderDOpticalContactLens'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightCOLCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalRightBCCL reads only its own column. It can hold a different value from RightBCCL
        ''' and RightBCReadCL on the same row, for example 8.6, 8.5 and 8.4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightBCCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightBCCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightBCCL' in table 'AcCusSalesOrderDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightBCCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalRightDIACL is Decimal and passes values through unchanged in both directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightDIACL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightDIACLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightDIACL' in table 'AcCusSalesOrderDOpticalContactLens' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightDIACLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalRightNearAddCL is Decimal. A zero add reads as 0D while a DBNull cell throws, the
        ''' same split as RightNearAddCL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalRightNearAddCL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightNearAddCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' This message splits inside the table name,
                    ' "AcCusSalesOrderDOpticalContactLe" & "ns". A source search for the full
                    ' table name inside these messages will not find this line.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalRightNearAddCL' in table 'AcCusSalesOrderDOpticalContactLe"& _ 
                            "ns' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a final value marks the row changed like any other column write. Earlier
                ' measured columns are left as they were.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalRightNearAddCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalLeftSPHCL begins the left side of the Final group. As in every group, its column is
        ''' separate from the right one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftSPHCL() As Decimal
            Get
                Try 
                    ' The conversion runs on every read, so a value written through the setter a
                    ' moment earlier comes back at once, before AcceptChanges.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalLeftSPHCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftSPHCL' in table 'AcCusSalesOrderDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Writing here leaves LeftSPHCL and LeftSPHReadCL untouched. Keeping the groups
                ' consistent, where that matters, is up to the caller.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalLeftSPHCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FinalLeftCYLCL is Decimal, so -0.25 written through its setter reads back as -0.25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinalLeftCYLCL() As Decimal
            Get
                Try 
                    ' This is the same pattern as every column above: a DBNull cell raises
                    ' StrongTypingException naming FinalLeftCYLCL, with the InvalidCastException
                    ' as inner exception.
                    Return CType(Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalLeftCYLCLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalLeftCYLCL' in table 'AcCusSalesOrderDOpticalContactLens' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' The value is written straight to the column through the indexer. No check on
                ' range or sign happens here.
                Me(Me.tableAcCusSalesOrderDOpticalContactLens.FinalLeftCYLCLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

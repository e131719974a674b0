' Typed DataSet partial whose nested row class gives named, typed access to the cells of the
' AcStockQuickAssemblyD table. Every property goes through the base DataRow indexer, using a
' DataColumn taken from the row's tableAcStockQuickAssemblyD reference, so that reference must be
' set before any accessor is used. Getters convert the stored Object with CType. Setters write
' straight back through the indexer, so DataRow change tracking, the table's column events and the
' column's constraints apply to each assignment. There are two getter styles: bare conversions
' that let an InvalidCastException from a DBNull cell reach the caller, and Try-wrapped ones that
' rethrow it as a StrongTypingException naming the column and table.
Partial Public Class ims22850AcStockQuickAssemblyMDM
    Inherits DataSet


    Partial Public Class AcStockQuickAssemblyDRow
        Inherits DataRow

        ''' <summary>
        ''' Unwrapped accessor with no Try block, so a DBNull cell makes the CType conversion throw
        ''' a plain InvalidCastException to the caller instead of the StrongTypingException raised
        ''' by the wrapped properties further down; the same holds for every property up to
        ''' AssemblyOverheadCost, and for Stamp and AcCompanyName.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockQuickAssemblyMID() As String
            Get
                ' With no version argument the DataRow indexer returns the Proposed value while a
                ' BeginEdit is open and the Current value otherwise; on a row whose RowState is
                ' Deleted it throws DeletedRowInaccessibleException before any conversion runs.
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockQuickAssemblyMIDColumn), String)
            End Get
            Set(ByVal value As String)
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and moves an Unchanged row to Modified, or keeps the value as Proposed
                ' until EndEdit inside an edit; a value the column rejects, such as a string
                ' longer than its MaxLength, throws here.
                Me(Me.tableAcStockQuickAssemblyD.AcStockQuickAssemblyMIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType from Object to Integer follows Visual Basic conversion rules rather than a strict
        ''' unbox, so the stored value is converted to Integer; an out-of-range value raises
        ''' OverflowException and a DBNull cell raises InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.ItemNoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Because the parameter is an Integer, Nothing arrives as 0 and is stored as 0;
                ' this setter can never put DBNull into the cell, which takes the row indexer with
                ' DBNull.Value.
                Me(Me.tableAcStockQuickAssemblyD.ItemNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same non-nullable pattern as ItemNo: the getter can report an empty cell only by
        ''' throwing, so callers that may meet DBNull should test the row's IsNull on
        ''' ItemDisplaySeqColumn before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.ItemDisplaySeqColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                ' Example: assigning 2.5D stores 2.5 and the getter returns exactly 2.5; Nothing
                ' passed to this Decimal parameter arrives as 0D, not as an empty cell.
                Me(Me.tableAcStockQuickAssemblyD.ItemDisplaySeqColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as a String with no null handling, so code branching on AssemblyType must make sure
        ''' the cell was filled, because DBNull throws InvalidCastException rather than giving
        ''' Nothing or an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AssemblyType() As String
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AssemblyTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AssemblyTypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AssemblyAcStockID, AssemblyAcStockUOMID and AssemblyAcCompanyID are three separate
        ''' cells; each setter writes only its own column, so keeping them consistent with one
        ''' another is left to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AssemblyAcStockID() As String
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AssemblyAcStockIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AssemblyAcStockIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AssemblyAcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AssemblyAcStockUOMIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AssemblyAcStockUOMIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AssemblyAcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AssemblyAcCompanyIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AssemblyAcCompanyIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal type keeps fractional quantities exact on the property side: 0.1D plus 0.2D
        ''' is exactly 0.3D, which Double arithmetic would not give.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AssemblyQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AssemblyQuantityColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                ' No range check is made: a zero or negative quantity is written as given, and
                ' only the column's own rules or a ColumnChanging handler could refuse it.
                Me(Me.tableAcStockQuickAssemblyD.AssemblyQuantityColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the leading unwrapped block; reading it on a row where the value was never
        ''' supplied throws InvalidCastException from the conversion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AssemblyOverheadCost() As Decimal
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AssemblyOverheadCostColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockQuickAssemblyD.AssemblyOverheadCostColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First Try-wrapped accessor: same read path as the properties above, but the
        ''' InvalidCastException that CType throws for a DBNull cell is caught and rethrown as a
        ''' StrongTypingException that keeps the original as its InnerException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateBy() As String
            Get
                Try
                    ' Example: a newly added row whose CreateBy was never assigned and whose
                    ' column has no default holds DBNull, so reading this property throws
                    ' StrongTypingException; test IsNull on CreateByColumn first when the cell may
                    ' be empty.
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.CreateByColumn), String)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated; DeletedRowInaccessibleException
                    ' from a deleted row, or any other exception from the indexer, passes through
                    ' unchanged.
                    Throw New StrongTypingException("The value for column 'CreateBy' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter is not wrapped, so exceptions from the column's checks reach the
                ' caller exactly as the DataRow indexer raises them.
                Me(Me.tableAcStockQuickAssemblyD.CreateByColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so this setter cannot clear the cell: Nothing becomes
        ''' Date.MinValue and is stored as that value, while restoring DBNull takes the row indexer
        ''' with DBNull.Value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property CreateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.CreateDateColumn), Date)
                Catch e As InvalidCastException
                    ' The caught exception is passed as the inner exception, so the original
                    ' conversion message stays available on InnerException.
                    Throw New StrongTypingException("The value for column 'CreateDate' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' The value is handed to the indexer as given, time of day included; no truncation
                ' to a date-only value happens in this setter.
                Me(Me.tableAcStockQuickAssemblyD.CreateDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EditBy and EditDate follow the CreateBy/CreateDate pattern; nothing in this class
        ''' assigns them, so they hold a value only when a caller or the loaded data supplies one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditBy() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.EditByColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EditBy' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.EditByColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property EditDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.EditDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EditDate' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAcStockQuickAssemblyD.EditDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stamp is unwrapped, unlike the properties around it, so DBNull here surfaces as
        ''' InvalidCastException; as an Integer setter it also turns Nothing into 0 rather than
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.StampColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcStockQuickAssemblyD.StampColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AcCompanyName is likewise unwrapped: code reading it where the cell may be empty should
        ''' test IsNull on AcCompanyNameColumn first, as no StrongTypingException is raised for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcCompanyName() As String
            Get
                Return CType(Me(Me.tableAcStockQuickAssemblyD.AcCompanyNameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcCompanyNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' From here to the end every accessor uses the Try-wrapped getter, so an empty cell gives
        ''' a StrongTypingException whose message names that column and table, which identifies the
        ''' failing field from the message alone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockDescription1() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.StockDescription1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockDescription1' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.StockDescription1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockDescription2() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.StockDescription2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockDescription2' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.StockDescription2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped Decimal: the getter converts the stored value with CType, so a stored 12 reads
        ''' back as 12D, and DBNull becomes StrongTypingException rather than 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockUOMRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.StockUOMRateColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockUOMRate' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Assigning a rate touches no other column; nothing in this class recalculates
                ' quantities or other values from it.
                Me(Me.tableAcStockQuickAssemblyD.StockUOMRateColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockBarcode() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.StockBarcodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockBarcode' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.StockBarcodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AcStockBrandID and AcStockBrandDesc, further down, are independent cells: setting one
        ''' through its property leaves the other unchanged, and the same holds for each ID and Desc
        ''' property of the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockBrandID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockBrandIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockBrandID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockBrandIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockCategoryID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockCategoryIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockCategoryID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockCategoryIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockGroupID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockGroupIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockGroupID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockGroupIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockColorID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockColorIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockColorID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockColorIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockSizeID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockSizeIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockSizeID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockSizeIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The three AcStockUDGroup ID accessors differ only in the column they address; each reads
        ''' and writes its own cell and raises a StrongTypingException naming that column when the
        ''' cell is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup1ID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup1IDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup1ID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup1IDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup2ID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup2IDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup2ID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup2IDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup3ID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup3IDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup3ID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup3IDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockArticleNo() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.StockArticleNoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockArticleNo' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.StockArticleNoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockISBN() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.StockISBNColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockISBN' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.StockISBNColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AcStockUOMIDBaseID is a separate cell from AssemblyAcStockUOMID above; the two are read
        ''' and written independently and nothing here keeps them equal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMIDBaseID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUOMIDBaseIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMIDBaseID' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockUOMIDBaseIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AcStockUOMDesc and AcStockUOMDescBase also hold separate strings; each getter converts
        ''' only its own cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUOMDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMDesc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockUOMDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMDescBase() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUOMDescBaseColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMDescBase' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockUOMDescBaseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The description accessors from here on share one shape: read the cell, convert it to
        ''' String, and turn an InvalidCastException into StrongTypingException; none trims, pads or
        ''' substitutes a default value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockBrandDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockBrandDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockBrandDesc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockBrandDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockCategoryDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockCategoryDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockCategoryDesc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockCategoryDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockGroupDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockGroupDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockGroupDesc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockGroupDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockColorDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockColorDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockColorDesc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockColorDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockSizeDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockSizeDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockSizeDesc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockSizeDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup1DescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup1DescColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like every accessor, it finds its column through tableAcStockQuickAssemblyD, so an unset
        ''' reference gives a NullReferenceException, which the Catch does not translate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup2DescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'AcStockQuickAssemblyD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning a string here fills a previously empty cell, and after that the
                ' wrapped getter returns the string instead of throwing StrongTypingException.
                Me(Me.tableAcStockQuickAssemblyD.AcStockUDGroup2DescColumn) = value
            End Set
        End Property

    End Class

End Class

Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ims20940AcCashSalesDM
    Inherits DataSet
    
    Partial Public Class AcCSDOpticalLensDataTable
        Inherits TypedTableBase(Of AcCSDOpticalLensRow)
        
        ''' <summary>
        ''' The fields behind these column properties are set only by InitVars. They return Nothing
        ''' before it has run, and also for any column name it did not find.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightSPHSpecColumn() As DataColumn
            Get
                Return Me.columnRightSPHSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightCYLSpecColumn() As DataColumn
            Get
                Return Me.columnRightCYLSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightAXISSpecColumn() As DataColumn
            Get
                Return Me.columnRightAXISSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightPRISMSpecColumn() As DataColumn
            Get
                Return Me.columnRightPRISMSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightVASpecColumn() As DataColumn
            Get
                Return Me.columnRightVASpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightNearAddSpecColumn() As DataColumn
            Get
                Return Me.columnRightNearAddSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftSPHSpecColumn() As DataColumn
            Get
                Return Me.columnLeftSPHSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftCYLSpecColumn() As DataColumn
            Get
                Return Me.columnLeftCYLSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftAXISSpecColumn() As DataColumn
            Get
                Return Me.columnLeftAXISSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftPRISMSpecColumn() As DataColumn
            Get
                Return Me.columnLeftPRISMSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftVASpecColumn() As DataColumn
            Get
                Return Me.columnLeftVASpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftNearAddSpecColumn() As DataColumn
            Get
                Return Me.columnLeftNearAddSpec
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightSPHReadColumn() As DataColumn
            Get
                Return Me.columnRightSPHRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightCYLReadColumn() As DataColumn
            Get
                Return Me.columnRightCYLRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightAXISReadColumn() As DataColumn
            Get
                Return Me.columnRightAXISRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightPRISMReadColumn() As DataColumn
            Get
                Return Me.columnRightPRISMRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RightVAReadColumn() As DataColumn
            Get
                Return Me.columnRightVARead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftSPHReadColumn() As DataColumn
            Get
                Return Me.columnLeftSPHRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftCYLReadColumn() As DataColumn
            Get
                Return Me.columnLeftCYLRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftAXISReadColumn() As DataColumn
            Get
                Return Me.columnLeftAXISRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftPRISMReadColumn() As DataColumn
            Get
                Return Me.columnLeftPRISMRead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LeftVAReadColumn() As DataColumn
            Get
                Return Me.columnLeftVARead
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDDistanceRightColumn() As DataColumn
            Get
                Return Me.columnPDDistanceRight
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDDistanceLeftColumn() As DataColumn
            Get
                Return Me.columnPDDistanceLeft
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDNearRightColumn() As DataColumn
            Get
                Return Me.columnPDNearRight
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDNearLeftColumn() As DataColumn
            Get
                Return Me.columnPDNearLeft
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SegmentRightColumn() As DataColumn
            Get
                Return Me.columnSegmentRight
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SegmentLeftColumn() As DataColumn
            Get
                Return Me.columnSegmentLeft
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PupilRightColumn() As DataColumn
            Get
                Return Me.columnPupilRight
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PupilLeftColumn() As DataColumn
            Get
                Return Me.columnPupilLeft
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensIndexColumn() As DataColumn
            Get
                Return Me.columnLensIndex
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensCoatingColumn() As DataColumn
            Get
                Return Me.columnLensCoating
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensTintColumn() As DataColumn
            Get
                Return Me.columnLensTint
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensDesignTypeColumn() As DataColumn
            Get
                Return Me.columnLensDesignType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensMaterialTypeColumn() As DataColumn
            Get
                Return Me.columnLensMaterialType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensEdgingTypeColumn() As DataColumn
            Get
                Return Me.columnLensEdgingType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarkColumn() As DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SpecTypeColumn() As DataColumn
            Get
                Return Me.columnSpecType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LensSideColumn() As DataColumn
            Get
                Return Me.columnLensSide
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows marked Deleted stay in the collection until AcceptChanges removes them, so
                ' this count includes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcCSDOpticalLensRow
            Get
                ' The index is zero-based over Rows and also covers rows marked Deleted. An index
                ' outside 0 to Count - 1 throws IndexOutOfRangeException, and reading a column of
                ' a deleted row throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),AcCSDOpticalLensRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSDOpticalLensRowChanging As AcCSDOpticalLensRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSDOpticalLensRowChanged As AcCSDOpticalLensRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSDOpticalLensRowDeleting As AcCSDOpticalLensRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AcCSDOpticalLensRowDeleted As AcCSDOpticalLensRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built, with no per-column values given here. The same
        ''' ownership and constraint rules as the overload below apply.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddAcCSDOpticalLensRow(ByVal row As AcCSDOpticalLensRow)
            ' The row must come from this table's NewRow. A row that already belongs to this or
            ' another table makes Rows.Add throw ArgumentException, and a constraint violation
            ' throws as well.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The numeric and date parameters are value types, so a row built through this overload
        ''' always holds a value in those columns and can never leave them as DBNull. Passing 0
        ''' stores 0, not an empty value. Only the String parameters can be passed as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddAcCSDOpticalLensRow( _
                    ByVal AcCSDOpticalLensID As String,  _
                    ByVal DocumentNo As String,  _
                    ByVal ItemNo As Integer,  _
                    ByVal ItemDisplaySeq As Decimal,  _
                    ByVal AcCompanyID As String,  _
                    ByVal AcStockID As String,  _
                    ByVal AcStockUOMID As String,  _
                    ByVal RightSPHSpec As Decimal,  _
                    ByVal RightCYLSpec As Decimal,  _
                    ByVal RightAXISSpec As Integer,  _
                    ByVal RightPRISMSpec As String,  _
                    ByVal RightVASpec As String,  _
                    ByVal RightNearAddSpec As Decimal,  _
                    ByVal LeftSPHSpec As Decimal,  _
                    ByVal LeftCYLSpec As Decimal,  _
                    ByVal LeftAXISSpec As Integer,  _
                    ByVal LeftPRISMSpec As String,  _
                    ByVal LeftVASpec As String,  _
                    ByVal LeftNearAddSpec As Decimal,  _
                    ByVal RightSPHRead As Decimal,  _
                    ByVal RightCYLRead As Decimal,  _
                    ByVal RightAXISRead As Integer,  _
                    ByVal RightPRISMRead As String,  _
                    ByVal RightVARead As String,  _
                    ByVal LeftSPHRead As Decimal,  _
                    ByVal LeftCYLRead As Decimal,  _
                    ByVal LeftAXISRead As Integer,  _
                    ByVal LeftPRISMRead As String,  _
                    ByVal LeftVARead As String,  _
                    ByVal PDDistanceRight As Decimal,  _
                    ByVal PDDistanceLeft As Decimal,  _
                    ByVal PDNearRight As Decimal,  _
                    ByVal PDNearLeft As Decimal,  _
                    ByVal SegmentRight As Decimal,  _
                    ByVal SegmentLeft As Decimal,  _
                    ByVal PupilRight As Decimal,  _
                    ByVal PupilLeft As Decimal,  _
                    ByVal LensIndex As Decimal,  _
                    ByVal LensCoating As String,  _
                    ByVal LensTint As String,  _
                    ByVal LensDesignType As String,  _
                    ByVal LensMaterialType As String,  _
                    ByVal LensEdgingType As String,  _
                    ByVal Remark As String,  _
                    ByVal SpecType As String,  _
                    ByVal LensSide As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Stamp As Integer) As AcCSDOpticalLensRow
            ' NewRow gives a detached row with the table's schema and column defaults. It is not
            ' part of Rows until the Add below succeeds.
            Dim rowAcCSDOpticalLensRow As AcCSDOpticalLensRow = CType(Me.NewRow,AcCSDOpticalLensRow)
            ' The array order must match the table's column order exactly, because ItemArray
            ' assigns by position: the first entry goes to AcCSDOpticalLensID and the 51st to
            ' Stamp. If a column is added, removed or reordered without updating this list, every
            ' later value shifts into the wrong column, or assignment fails where a String lands
            ' in a Decimal or Date column. An array longer than the column count throws
            ' ArgumentException.
            Dim columnValuesArray() As Object = New Object() {AcCSDOpticalLensID, DocumentNo, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, RightSPHSpec, RightCYLSpec, RightAXISSpec, RightPRISMSpec, RightVASpec, RightNearAddSpec, LeftSPHSpec, LeftCYLSpec, LeftAXISSpec, LeftPRISMSpec, LeftVASpec, LeftNearAddSpec, RightSPHRead, RightCYLRead, RightAXISRead, RightPRISMRead, RightVARead, LeftSPHRead, LeftCYLRead, LeftAXISRead, LeftPRISMRead, LeftVARead, PDDistanceRight, PDDistanceLeft, PDNearRight, PDNearLeft, SegmentRight, SegmentLeft, PupilRight, PupilLeft, LensIndex, LensCoating, LensTint, LensDesignType, LensMaterialType, LensEdgingType, Remark, SpecType, LensSide, CreateBy, CreateDate, EditBy, EditDate, Stamp}
            ' Each value is converted to its column's type as it is assigned, and a Nothing entry
            ' is skipped, leaving that column at its default value. A conversion failure throws
            ' before the row is added, so the table is left unchanged.
            rowAcCSDOpticalLensRow.ItemArray = columnValuesArray
            ' Adding attaches the row and enforces the table's constraints. If AcCSDOpticalLensID
            ' is the primary key, as FindByAcCSDOpticalLensID requires, a duplicate ID throws
            ' ConstraintException and the row is not added.
            Me.Rows.Add(rowAcCSDOpticalLensRow)
            ' The returned row is the one now held in Rows, so later edits through it change the
            ' table directly.
            Return rowAcCSDOpticalLensRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByAcCSDOpticalLensID(ByVal AcCSDOpticalLensID As String) As AcCSDOpticalLensRow
            ' The lookup goes through the primary key, and the single-element array matches a
            ' one-column key. It returns Nothing when no row has this ID, so callers must check
            ' before use. A table with no primary key throws MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {AcCSDOpticalLensID}),AcCSDOpticalLensRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema but no rows, and it builds the new instance through
            ' CreateInstance. At this point the copy's column fields are still unset.
            Dim cln As AcCSDOpticalLensDataTable = CType(MyBase.Clone,AcCSDOpticalLensDataTable)
            ' This step is needed because without it every column property on the clone would
            ' return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base Clone obtains its new table through this method. Returning a plain
            ' DataTable here would make the CType in Clone fail.
            Return New AcCSDOpticalLensDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each typed column field to the column of the same name already in the collection.
        ''' It has to run after the columns exist, which is why Clone calls it on the copy before
        ''' returning it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The name lookup returns Nothing for a missing column rather than throwing. A renamed
            ' column therefore leaves its field Nothing without an error here, and the failure
            ' only shows up when the matching property is used.
            Me.columnAcCSDOpticalLensID = MyBase.Columns("AcCSDOpticalLensID")
            Me.columnDocumentNo = MyBase.Columns("DocumentNo")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemDisplaySeq = MyBase.Columns("ItemDisplaySeq")
            Me.columnAcCompanyID = MyBase.Columns("AcCompanyID")
            Me.columnAcStockID = MyBase.Columns("AcStockID")
            Me.columnAcStockUOMID = MyBase.Columns("AcStockUOMID")
            Me.columnRightSPHSpec = MyBase.Columns("RightSPHSpec")
            Me.columnRightCYLSpec = MyBase.Columns("RightCYLSpec")
            Me.columnRightAXISSpec = MyBase.Columns("RightAXISSpec")
            Me.columnRightPRISMSpec = MyBase.Columns("RightPRISMSpec")
            Me.columnRightVASpec = MyBase.Columns("RightVASpec")
            Me.columnRightNearAddSpec = MyBase.Columns("RightNearAddSpec")
            Me.columnLeftSPHSpec = MyBase.Columns("LeftSPHSpec")
            Me.columnLeftCYLSpec = MyBase.Columns("LeftCYLSpec")
            Me.columnLeftAXISSpec = MyBase.Columns("LeftAXISSpec")
            Me.columnLeftPRISMSpec = MyBase.Columns("LeftPRISMSpec")
            Me.columnLeftVASpec = MyBase.Columns("LeftVASpec")
            Me.columnLeftNearAddSpec = MyBase.Columns("LeftNearAddSpec")
            Me.columnRightSPHRead = MyBase.Columns("RightSPHRead")
            Me.columnRightCYLRead = MyBase.Columns("RightCYLRead")
            Me.columnRightAXISRead = MyBase.Columns("RightAXISRead")
            Me.columnRightPRISMRead = MyBase.Columns("RightPRISMRead")
            Me.columnRightVARead = MyBase.Columns("RightVARead")
            Me.columnLeftSPHRead = MyBase.Columns("LeftSPHRead")
            Me.columnLeftCYLRead = MyBase.Columns("LeftCYLRead")
            Me.columnLeftAXISRead = MyBase.Columns("LeftAXISRead")
            Me.columnLeftPRISMRead = MyBase.Columns("LeftPRISMRead")
            Me.columnLeftVARead = MyBase.Columns("LeftVARead")
            Me.columnPDDistanceRight = MyBase.Columns("PDDistanceRight")
            Me.columnPDDistanceLeft = MyBase.Columns("PDDistanceLeft")
            Me.columnPDNearRight = MyBase.Columns("PDNearRight")
            Me.columnPDNearLeft = MyBase.Columns("PDNearLeft")
            Me.columnSegmentRight = MyBase.Columns("SegmentRight")
            Me.columnSegmentLeft = MyBase.Columns("SegmentLeft")
            Me.columnPupilRight = MyBase.Columns("PupilRight")
            Me.columnPupilLeft = MyBase.Columns("PupilLeft")
            Me.columnLensIndex = MyBase.Columns("LensIndex")
            Me.columnLensCoating = MyBase.Columns("LensCoating")
            Me.columnLensTint = MyBase.Columns("LensTint")
            Me.columnLensDesignType = MyBase.Columns("LensDesignType")
            Me.columnLensMaterialType = MyBase.Columns("LensMaterialType")
            Me.columnLensEdgingType = MyBase.Columns("LensEdgingType")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnSpecType = MyBase.Columns("SpecType")
            Me.columnLensSide = MyBase.Columns("LensSide")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnCreateDate = MyBase.Columns("CreateDate")
            Me.columnEditBy = MyBase.Columns("EditBy")
            Me.columnEditDate = MyBase.Columns("EditDate")
            Me.columnStamp = MyBase.Columns("Stamp")
        End Sub
        
    End Class
    
End Class

' Provides typed access to the rows of two tables in a DataSet: a header row type for
' Acvw_popAcCusDeliveryOrderM and a detail row type for Acvw_popAcCusDeliveryOrderD. Each detail
' row keeps a reference to its owning typed table from construction. Every property passes that
' table's column object to the DataRow indexer and converts the boxed result with CType. Nullable
' columns are cleared by storing Convert.DBNull and are tested with DataRow.IsNull. For those
' columns the getters turn the InvalidCastException raised by a DBNull value into a
' StrongTypingException, so callers should test for DBNull before they read one.
Option Strict Off
Option Explicit On

Partial Public Class ims30940PopAcCusDeliveryOrderMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_popAcCusDeliveryOrderMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears CreateDate by storing DBNull through the column object held in
        ''' tableAcvw_popAcCusDeliveryOrderM. DataRow.IsNull tests for DBNull, so a later IsNull
        ''' check on this column returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' The write goes through the DataRow indexer, so the usual row rules apply. An
            ' Unchanged row becomes Modified, column-change events fire, and during BeginEdit the
            ' value lands in the proposed version.
            Me(Me.tableAcvw_popAcCusDeliveryOrderM.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Delegates to DataRow.IsNull on the EditBy column object, which looks at the row's
        ''' default version. Callers can branch on the result before a typed read converts the
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusDeliveryOrderM.EditByColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in EditBy, the value that IsEditByNull reports as True. It marks the row
        ''' changed in the same way as any other column write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcvw_popAcCusDeliveryOrderM.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when EditDate holds DBNull. Checking this first avoids converting DBNull to
        ''' Date, which is where a typed read of a null date fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcCusDeliveryOrderM.EditDateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in EditDate. Afterwards IsEditDateNull returns True until a Date is
        ''' assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcvw_popAcCusDeliveryOrderM.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Acvw_popAcCusDeliveryOrderDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can call it. DataTable passes a DataRowBuilder
        ''' to it when it creates a row of this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first: Me.Table is bound from the builder, and the
            ' cast on the next line reads it.
            MyBase.New(rb)
            ' Caches the owning table as its typed class so every property can reach its column
            ' objects directly. CType throws InvalidCastException if the row's table is not an
            ' Acvw_popAcCusDeliveryOrderDDataTable.
            Me.tableAcvw_popAcCusDeliveryOrderD = CType(Me.Table,Acvw_popAcCusDeliveryOrderDDataTable)
        End Sub
        
        ''' <summary>
        ''' This column is read with no DBNull guard. A DBNull here fails inside CType with its own
        ''' conversion error, not with the StrongTypingException that the guarded properties raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Selected() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.SelectedColumn),String)
            End Get
            Set
                ' The value is boxed and handed to the indexer. The column's own settings, such as
                ' data type, AllowDBNull, MaxLength and ReadOnly, decide whether the write is
                ' accepted, and the indexer throws if it is not.
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.SelectedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. A stored 12.50 comes back as 12.50 with its scale kept, because
        ''' Decimal keeps trailing zeros. DBNull is not handled here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchQuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the stored Decimal as it is; nothing in this row computes it from the other
        ''' quantity columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemBalanceQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemBalanceQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemBalanceQuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read of this identifier column. It returns whatever string is stored,
        ''' including an empty one, and throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusDeliveryOrderDID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcCusDeliveryOrderDIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcCusDeliveryOrderDIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads a String column with no DBNull guard. No link to the header row type is made
        ''' through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCusDeliveryOrderMID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcCusDeliveryOrderMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcCusDeliveryOrderMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Integer read. A boxed Int32 such as 7 passes through CType unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as Decimal rather than Integer, so a stored value such as 1.5 reads back as 1.5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDisplaySeq() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemDisplaySeqColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemDisplaySeqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of a nullable column. The Try is needed so a DBNull value gives a
        ''' StrongTypingException that names the column instead of a bare cast error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Try 
                    ' With DBNull stored, CType raises InvalidCastException. The Catch below
                    ' re-throws it as StrongTypingException, keeping the original as the inner
                    ' exception.
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is wrapped. Other failures, such as reading a
                    ' deleted row, pass through untouched.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcCompanyID' in table 'Acvw_popAcCusDeliveryOrderD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other identifier columns around it, this String has no DBNull guard and
        ''' throws directly on a null value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read that follows the same wrap-on-cast-failure pattern as AcCompanyID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockUOMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'Acvw_popAcCusDeliveryOrderD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. The price is stored, not derived from other columns in this
        ''' code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemUnitPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemUnitPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemUnitPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. A quantity such as 2.5 reads back exactly, with no binary
        ''' rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemQuantity() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemQuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemQuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read of the stored total. No relation to the price or quantity columns
        ''' is enforced by this row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemGrossTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. Callers get StrongTypingException when no discount type is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemDiscountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountType' in table 'Acvw_popAcCusDeliveryOrderD' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemDiscountTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. A row with a DBNull here throws on access rather than returning
        ''' zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemDiscountAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. Assigning through the setter does not update any other total
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemTotalPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. Because it is Decimal, a rate such as 0.1 plus 0.2 sums to
        ''' exactly 0.3 when callers combine values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemCurrencyRate() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemCurrencyRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemCurrencyRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read of the locally stored gross figure. It is kept separately from
        ''' ItemGrossTotal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalGrossTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemLocalGrossTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemLocalGrossTotalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. The stored value is returned as it is, with no currency
        ''' conversion applied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalDiscountAmount() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemLocalDiscountAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemLocalDiscountAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read. Setting it leaves ItemTotalPrice untouched, so callers must keep
        ''' the two in step themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemLocalTotalPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemLocalTotalPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemLocalTotalPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read for a free-text column. A DBNull becomes StrongTypingException,
        ''' while an empty string is returned as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemRemark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark1' in table 'Acvw_popAcCusDeliveryOrderD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemRemark1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as ItemRemark1, with its own column named in the exception message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemRemark2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemRemark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRemark2' in table 'Acvw_popAcCusDeliveryOrderD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.ItemRemark2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read. Its content is returned verbatim and is not interpreted as a
        ''' Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchIsActive() As String
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchIsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchIsActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. When the value is DBNull, reading it throws StrongTypingException
        ''' naming 'MatchType'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchType' in table 'Acvw_popAcCusDeliveryOrderD' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. The getter and setter do no lookup or validation of the document
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchDocumentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchDocumentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchDocumentNo' in table 'Acvw_popAcCusDeliveryOrderD' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchDocumentNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Integer read. Unlike the guarded MatchType and MatchDocumentNo beside it, this
        ''' column throws a raw cast error on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatchItemNo() As Integer
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchItemNoColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.MatchItemNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read for the creating user. Null values surface as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'Acvw_popAcCusDeliveryOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Date read. CType of a boxed DateTime returns it unchanged, and DBNull is wrapped
        ''' in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'Acvw_popAcCusDeliveryOrderD' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. It mirrors the header row's EditBy, but this row type offers no
        ''' null helper of its own for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'Acvw_popAcCusDeliveryOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Date read. On this row type, callers can test with DataRow.IsNull on the column
        ''' before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'Acvw_popAcCusDeliveryOrderD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Integer read. The row stores whatever Stamp is assigned and does not change it
        ''' on other writes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. A stock without a first description reports DBNull through
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'Acvw_popAcCusDeliveryOrderD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockDescription1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as StockDescription1, applied to the second description column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockDescription2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockDescription2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription2' in table 'Acvw_popAcCusDeliveryOrderD' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockDescription2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only guarded Decimal in this row, so of the numeric columns, only here does DBNull
        ''' produce StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockUOMRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockUOMRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockUOMRate' in table 'Acvw_popAcCusDeliveryOrderD' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockUOMRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. The barcode is returned as stored text, with no format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBarcode' in table 'Acvw_popAcCusDeliveryOrderD' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.StockBarcodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read of this identifier. A null value yields StrongTypingException naming
        ''' 'AcStockBrandID'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockBrandID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockBrandIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockBrandID' in table 'Acvw_popAcCusDeliveryOrderD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockBrandIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read following the same catch-and-wrap pattern as the other stock
        ''' identifiers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockCategoryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockCategoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockCategoryID' in table 'Acvw_popAcCusDeliveryOrderD' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockCategoryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read. Assigning a string replaces the stored value, and the column's own
        ''' settings govern whether that is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockGroupID' in table 'Acvw_popAcCusDeliveryOrderD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read, the last of the stock identifier columns. It behaves like
        ''' AcStockBrandID on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockColorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockColorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockColorID' in table 'Acvw_popAcCusDeliveryOrderD' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_popAcCusDeliveryOrderD.AcStockColorIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

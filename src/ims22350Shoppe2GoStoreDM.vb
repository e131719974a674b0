' Gives typed access to single rows in a DataSet subclass. AcShoppe2GoStoreRow gets paired IsXNull
' and SetXNull members for its nullable columns, and AcShoppe2GoLocationAsRow gets a constructor
' plus get/set properties for each column shown. Every member goes through the base DataRow
' indexer, using a DataColumn object taken from the owning typed table that each row keeps in a
' field. The location row's constructor fills that field, so it must run before any property is
' touched. Readers are expected to call the null test first, because converting a DBNull cell to
' String or Date throws. Option Strict Off allows implicit narrowing and late binding in this
' file, so type mistakes in edits show up at run time, not at compile time.
Option Strict Off
Option Explicit On

Partial Public Class ims22350Shoppe2GoStoreDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcShoppe2GoStoreRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writing Convert.DBNull through the indexer marks the cell empty the way a database NULL
        ''' would. The DataRow raises the table's ColumnChanging and ColumnChanged events. A row in
        ''' the Unchanged state moves to Modified. A column that disallows nulls rejects the write
        ''' with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopDealerEmailNull()
            ' The column is passed as the DataColumn object taken from tableAcShoppe2GoStore
            ' rather than as a name string, so no lookup by name is made and a misspelt name
            ' cannot slip in.
            Me(Me.tableAcShoppe2GoStore.ShopDealerEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull is True only for DBNull. An empty string is a stored value, so a blank
        ''' dealer name still reports False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopDealerNameNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopDealerNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the dealer name to DBNull. Paired with IsShopDealerNameNull, this keeps "no
        ''' value" distinct from any sentinel such as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopDealerNameNull()
            Me(Me.tableAcShoppe2GoStore.ShopDealerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the ShopDelivery cell for DBNull. A True result means no value is stored at all,
        ''' which is a third state beside whatever values the column can hold, so callers that need
        ''' a plain answer must choose their own default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopDeliveryNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopDeliveryColumn)
        End Function
        
        ''' <summary>
        ''' Only the in-memory cell changes. The row keeps its original version until AcceptChanges
        ''' or RejectChanges resolves it, so the earlier value can still be recovered from
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopDeliveryNull()
            Me(Me.tableAcShoppe2GoStore.ShopDeliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading ShopDeliveryArea as text. Converting DBNull to String throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopDeliveryAreaNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopDeliveryAreaColumn)
        End Function
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, the DBNull goes into the proposed version and only
        ''' becomes current on EndEdit. CancelEdit restores the prior value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopDeliveryAreaNull()
            Me(Me.tableAcShoppe2GoStore.ShopDeliveryAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the row's default version. On a row whose state is Deleted, it throws
        ''' DeletedRowInaccessibleException instead of returning a result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopSectorNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopSectorColumn)
        End Function
        
        ''' <summary>
        ''' The same DBNull assignment repeats for each nullable column below; only the column
        ''' reference differs between the setters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopSectorNull()
            Me(Me.tableAcShoppe2GoStore.ShopSectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards reads of ShopBusinessType. The check is a single cell lookup by column reference,
        ''' so it is cheap enough to call for every row in a loop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopBusinessTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopBusinessTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopBusinessTypeNull()
            Me(Me.tableAcShoppe2GoStore.ShopBusinessTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ShopIndustry is tested on its own. Whether it is null tells nothing about
        ''' ShopBusinessType or ShopSector, which are separate cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopIndustryNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopIndustryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopIndustryNull()
            Me(Me.tableAcShoppe2GoStore.ShopIndustryColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True here says only that no value is stored in CompanyIsEnableGst, not which way the
        ''' setting would go. Code treating a null as off or on makes that choice itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyIsEnableGstNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.CompanyIsEnableGstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyIsEnableGstNull()
            Me(Me.tableAcShoppe2GoStore.CompanyIsEnableGstColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A VB Date cannot hold "no value", because Nothing converts to Date.MinValue. This DBNull
        ''' test is therefore the way to tell an unset effective date from a real one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompanyGstEffectiveDateNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.CompanyGstEffectiveDateColumn)
        End Function
        
        ''' <summary>
        ''' Use this to clear the effective date rather than assigning a default Date, so that
        ''' IsCompanyGstEffectiveDateNull keeps reporting the cell as unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompanyGstEffectiveDateNull()
            Me(Me.tableAcShoppe2GoStore.CompanyGstEffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ShopStateName and ShopArea below are independent cells. Either can be null while the
        ''' other holds text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopStateNameNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopStateNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopStateNameNull()
            Me(Me.tableAcShoppe2GoStore.ShopStateNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopAreaNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopAreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopAreaNull()
            Me(Me.tableAcShoppe2GoStore.ShopAreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A False result means some value is present. It says nothing about whether the stored log
        ''' text is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProcessLogNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ProcessLogColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProcessLogNull()
            Me(Me.tableAcShoppe2GoStore.ProcessLogColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Open and close times are checked independently. One can be DBNull while the other is
        ''' set, so code working out a span from both must test each.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopOpenTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopOpenTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopOpenTimeNull()
            Me(Me.tableAcShoppe2GoStore.ShopOpenTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShopCloseTimeNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ShopCloseTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShopCloseTimeNull()
            Me(Me.tableAcShoppe2GoStore.ShopCloseTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The shipping stock ID and the shipping unit-of-measure ID below are nulled and tested
        ''' separately. Nothing here keeps them in step, so clearing one leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.AcStockIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDShippingNull()
            Me(Me.tableAcShoppe2GoStore.AcStockIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDShippingNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.AcStockUOMIDShippingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDShippingNull()
            Me(Me.tableAcShoppe2GoStore.AcStockUOMIDShippingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The null test on IsEnableUploadNewPriceProducts is a separate question from the flag's
        ''' own value. A null flag is neither enabled nor disabled until the caller decides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableUploadNewPriceProductsNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.IsEnableUploadNewPriceProductsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableUploadNewPriceProductsNull()
            Me(Me.tableAcShoppe2GoStore.IsEnableUploadNewPriceProductsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same tri-state rule as the other flag. A DBNull cell is reported here, while a stored
        ''' value must be read through the row itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsEnableShoppe2GoDeliveryAppNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.IsEnableShoppe2GoDeliveryAppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsEnableShoppe2GoDeliveryAppNull()
            Me(Me.tableAcShoppe2GoStore.IsEnableShoppe2GoDeliveryAppColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The file name pattern and the file path are separate nullable cells. Code that joins
        ''' them into one location has to test both before reading either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductQuantityFileNamePatternNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ProductQuantityFileNamePatternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductQuantityFileNamePatternNull()
            Me(Me.tableAcShoppe2GoStore.ProductQuantityFileNamePatternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductQuantityFilePathNull() As Boolean
            Return Me.IsNull(Me.tableAcShoppe2GoStore.ProductQuantityFilePathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductQuantityFilePathNull()
            ' Clearing the path does not clear the pattern. Each setter touches exactly one
            ' column.
            Me(Me.tableAcShoppe2GoStore.ProductQuantityFilePathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcShoppe2GoLocationAsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend access plus a DataRowBuilder parameter means rows are created through the owning
        ''' table's row creation, since a DataRowBuilder comes from the DataTable, not from callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table. That is why the Table property is
            ' read only after this call.
            MyBase.New(rb)
            ' Caches the typed table so that every property below can reach its column objects
            ' without a cast on each access. CType throws InvalidCastException if the builder came
            ' from a table of another type.
            Me.tableAcShoppe2GoLocationAs = CType(Me.Table,AcShoppe2GoLocationAsDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try block. A DBNull cell therefore surfaces as a bare
        ''' InvalidCastException, not the StrongTypingException that the address properties further
        ''' down raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShoppe2GoLocationAsID() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoLocationAs.AcShoppe2GoLocationAsIDColumn),String)
            End Get
            Set
                ' No conversion happens here. The DataRow indexer converts the value to the
                ' column's DataType and raises the column change events.
                Me(Me.tableAcShoppe2GoLocationAs.AcShoppe2GoLocationAsIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a store ID as a plain String. Nothing in this setter checks that a matching store
        ''' row exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcShoppe2GoStoreID() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoLocationAs.AcShoppe2GoStoreIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.AcShoppe2GoStoreIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AcLocationID and AcCompanyID follow the same unguarded pattern, so reading either on a
        ''' DBNull cell throws InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationID() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoLocationAs.AcLocationIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.AcLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcCompanyID() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoLocationAs.AcCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.AcCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The description is returned as String without a null guard. An empty description is a
        ''' valid stored value, not a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcLocationDesc() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoLocationAs.AcLocationDescColumn),String)
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.AcLocationDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as String, not Boolean, so callers compare text. Under Option Strict Off, using
        ''' it directly in an If converts it implicitly, which throws InvalidCastException for text
        ''' that is not a Boolean form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Return CType(Me(Me.tableAcShoppe2GoLocationAs.IsActiveColumn),String)
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address1() As String
            Get
                ' The Try wraps the cast, so a DBNull cell is reported as a StrongTypingException
                ' that names the column and table, with the original InvalidCastException kept as
                ' the inner exception.
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The message blames DBNull for every InvalidCastException caught here. A cell
                    ' holding some other unconvertible value would be reported with the same
                    ' wording.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter needs no Try. Type mismatches are raised by the DataRow indexer when
                ' it converts to the column's type.
                Me(Me.tableAcShoppe2GoLocationAs.Address1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address2 through Address4 use the same guarded getter, so each address line can be
        ''' DBNull independently of the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.Address3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address3' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.Address3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.Address4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address4' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.Address4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' City reads like the address lines. A DBNull city becomes a StrongTypingException on
        ''' read, while the setter stores whatever the indexer accepts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' State is plain text on this row. It is not linked by this code to any state name held on
        ''' the store row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.StateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String type keeps leading zeros in postal codes that a numeric type would drop, and it
        ''' allows mixed letters and digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.PostalCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The phone number is stored as text, so formatting characters such as spaces or a leading
        ''' plus sign are kept as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.Phone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone1' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.Phone1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Contact1 is guarded the same way. Read it only after confirming the cell is not DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Contact1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.Contact1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact1' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.Contact1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Coordinates are kept as text. Parsing to a number is left to callers, which must allow
        ''' for a DBNull cell and for culture-specific decimal separators.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Latitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.LatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitude' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.LatitudeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Longitude is independent of Latitude in this code. One can be DBNull while the other
        ''' holds text, so code plotting a point should test both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Longitude() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.LongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.LongitudeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CreateBy is guarded and returned as text. Nothing here fills it automatically when a row
        ''' is created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Date unboxes a stored Date. If the cell is DBNull, the cast fails and is
        ''' rethrown as StrongTypingException, so there is no Date.MinValue fallback on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    ' The cast expects the cell to hold a Date. The catch below treats any failure
                    ' of that cast as the DBNull case.
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EditBy is independent of CreateBy. A row may carry a creator and no editor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcShoppe2GoLocationAs.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EditDate mirrors CreateDate, and either can be DBNull on its own. A row may show a
        ''' creation date with no edit date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcShoppe2GoLocationAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcShoppe2GoLocationAs' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Date here never stores DBNull, because a Date value always converts
                ' to a real date. Clearing the cell takes a DBNull assignment through the indexer
                ' instead.
                Me(Me.tableAcShoppe2GoLocationAs.EditDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

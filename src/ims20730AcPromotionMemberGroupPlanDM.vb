' Holds a typed table of Acvw_AcPromotionMemberGroupPlanAdhStockExRow rows whose columns place
' plan, batch, schedule, member group and stock values side by side in one flat row. The public
' constructor names the table and runs InitClass between BeginInit and EndInit. The Friend
' constructor copies only table-level settings from an existing table, and the Protected
' constructor lets the base rebuild a serialized table before running InitVars. Every Column
' property returns a stored DataColumn field, so callers work with column objects instead of name
' strings. Option Strict Off allows implicit narrowing conversions and late binding in this file,
' while Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Partial Public Class ims20730AcPromotionMemberGroupPlanDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Acvw_AcPromotionMemberGroupPlanAdhStockExDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acvw_AcPromotionMemberGroupPlanAdhStockExRow)
        
        ''' <summary>
        ''' Builds an empty, standalone table. The name is set first, then InitClass runs between
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' TypedTableBase's parameterless constructor yields a table with no name and no
            ' columns of its own, and each step after it in this constructor adds what makes the
            ' table this specific type.
            MyBase.New
            ' This string is the name the table is known by inside a DataSet and in its XML. Code
            ' or XML that finds the table by name must use exactly this text.
            Me.TableName = "Acvw_AcPromotionMemberGroupPlanAdhStockEx"
            ' DataTable implements ISupportInitialize. InitClass runs while the table is marked as
            ' initializing, and EndInit must always follow it so the table leaves that state.
            Me.BeginInit
            ' InitClass runs only in this constructor. The Protected constructor calls InitVars
            ' instead, because there the base constructor has already restored the table, and the
            ' Friend constructor calls neither.
            Me.InitClass
            ' Settings that DataTable defers while initializing are applied at EndInit, so treat
            ' the table as complete only after this call returns.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates a table that takes its settings from another table. It copies only table-level
        ''' settings, not columns or rows, so the new table starts empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' table.DataSet is dereferenced below without a null check. The source table must
            ' therefore belong to a DataSet, or a NullReferenceException is thrown.
            MyBase.New
            ' The new table takes the source's name, not the fixed name the public constructor
            ' sets, so a source named Archive gives a table named Archive. A DataSet must keep
            ' table names unique within a namespace, so adding both the source and the copy to one
            ' DataSet under the same namespace throws DuplicateNameException.
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table differs from its DataSet. A
            ' DataTable whose CaseSensitive was never set follows the DataSet it joins, and
            ' setting it would pin the value. Copying only the differing case keeps that
            ' inheritance intact.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: a source with CaseSensitive True inside a DataSet whose CaseSensitive
                ' is False differs, so True is set here. The new table then compares strings
                ' case-sensitively in Select and sorting, even after it joins a case-insensitive
                ' DataSet.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, which is the culture name. Two distinct
            ' CultureInfo objects for the same culture, for example both "en-US", count as equal
            ' and are not copied, so the table keeps inheriting the DataSet's locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Example: a source table set to fr-FR inside a DataSet on en-US gives differing
                ' texts, so fr-FR is assigned, and the new table sorts and compares strings by
                ' French rules from then on.
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: copied only when the source table overrides its
            ' DataSet's value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' Namespace decides the XML namespace of the table's elements when it is written
                ' or read as XML. When the texts match, nothing is set, so a later change to the
                ' DataSet's Namespace still reaches this table.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level value to inherit, so they are
            ' always copied. MinimumCapacity is only an initial size for row storage; it does not
            ' cap the row count. With 50 it starts sized for 50 rows and still grows past them.
            Me.Prefix = table.Prefix
            ' Worked case: a source with MinimumCapacity 200 and Prefix p gives a new table with
            ' both values unchanged, whatever the DataSet it later joins holds.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor, used when the table is rebuilt from binary serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from the serialized data first. InitVars
            ' must run after it so that it works against the restored table; calling it earlier
            ' would leave it working against an empty table.
            MyBase.New(info, context)
            ' The Serializable attribute on the class works together with this Protected
            ' constructor. A formatter that deserializes the table reaches this constructor
            ' through reflection, and because it is Protected, no other code except derived
            ' classes can call it.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn object itself, not a value from any row. Use
        ''' it to index a row, build a filter or sort, or bind controls, so code does not depend on
        ''' column-name strings. The property is read-only; the column object is set inside this
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhStockIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the stored field directly, with no lookup by name, so every call gives
                ' the same DataColumn object, and every Column property in this class follows this
                ' pattern. Changing a setting on the returned object, such as ReadOnly or
                ' AllowDBNull, therefore changes that column for every row of the table.
                Return Me.columnAcPromotionMemberGroupPlanAdhStockID
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView RowFilter built from AcPromotionMemberGroupPlanIDColumn.ColumnName gathers
        ''' the rows that share one AcPromotionMemberGroupPlanID, whatever their
        ''' AcPromotionMemberGroupPlanAdhStockID. Building the filter from ColumnName keeps it in
        ''' step with the column if the column is renamed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanID
            End Get
        End Property
        
        ''' <summary>
        ''' Each returned DataColumn belongs to this table only. Adding it to another table's
        ''' Columns throws ArgumentException, so a second table that needs the same shape must have
        ''' its own columns, for example through Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhPromoMBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchID
            End Get
        End Property
        
        ''' <summary>
        ''' A row indexer such as row(table.AcCompanyIDColumn) accepts only rows of this table
        ''' instance. A row from another instance, even one with the same schema, makes the indexer
        ''' throw ArgumentException, because the column object belongs to a different table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' The property's declared type is only DataColumn, so it says nothing about the type of
        ''' the stored value. Check StockBarcodeColumn.DataType before converting a cell, because
        ''' Option Strict Off lets a wrong conversion compile and fail only at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockBarcode
            End Get
        End Property
        
        ''' <summary>
        ''' POSPrice and POSPromoPrice are separate columns, so reading one never yields the other.
        ''' Code that shows or charges a promotion price must read POSPromoPrice explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSPriceColumn() As Global.System.Data.DataColumn
            Get
                ' Both price columns hang off the same row, so comparing POSPrice with
                ' POSPromoPrice needs no lookup beyond the row the caller already holds.
                Return Me.columnPOSPrice
            End Get
        End Property
        
        ''' <summary>
        ''' A DataView Sort across the discount fields is built from ColumnName text, for example
        ''' DiscountTypeColumn.ColumnName &amp; ", " &amp; DiscountValueLevel1Column.ColumnName,
        ''' which sorts ascending by type first and by level 1 within each type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountType
            End Get
        End Property
        
        ''' <summary>
        ''' DiscountValueLevel1Column to DiscountValueLevel4Column are four distinct columns. Code
        ''' that picks a level by number maps that number onto one of these properties, for example
        ''' level 3 onto DiscountValueLevel3Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountValueLevel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountValueLevel1
            End Get
        End Property
        
        ''' <summary>
        ''' To find an extreme across rows, such as the largest level 2 value, call the table's
        ''' Compute with Max over DiscountValueLevel2Column.ColumnName and a filter of Nothing.
        ''' Compute skips DBNull cells when it aggregates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountValueLevel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountValueLevel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountValueLevel3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountValueLevel3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountValueLevel4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountValueLevel4
            End Get
        End Property
        
        ''' <summary>
        ''' DiscountAmountColumn is a column of its own beside the level columns. Reading a level
        ''' value never yields the amount, so code that needs both must read both from the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountAmount
            End Get
        End Property
        
        ''' <summary>
        ''' The rounding method is stored per row beside the discount values. Code that works out a
        ''' promotional price must read it from the same row it takes the discount from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountRoundingMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountRoundingMethod
            End Get
        End Property
        
        ''' <summary>
        ''' Writing through row(POSPromoPriceColumn) marks an Unchanged row as Modified. The
        ''' previous value stays readable through DataRowVersion.Original until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POSPromoPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSPromoPrice
            End Get
        End Property
        
        ''' <summary>
        ''' CreateBy, CreateDate, EditBy and EditDate form one audit set, and the SchBatch, SchPromo
        ''' and Mem columns repeat the same name endings under their own prefixes. Picking a column
        ''' with the wrong prefix reads a different set's value without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property
        
        ''' <summary>
        ''' Check row.IsNull(EditDateColumn) before reading an audit date. A null cell holds
        ''' DBNull.Value, and converting that to a date throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property
        
        ''' <summary>
        ''' Stamp is a column of its own, distinct from EditDate and the other audit columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property
        
        ''' <summary>
        ''' When a list control is bound to this table, ValueMember and DisplayMember take column
        ''' names as strings. Pass AcPromotionMemberGroupPlanAdhPromoMIDColumn.ColumnName and the
        ''' matching Desc column's ColumnName rather than literal text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhPromoMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhPromoMID
            End Get
        End Property
        
        ''' <summary>
        ''' A RowFilter on AcPromotionMemberGroupPlanAdhPromoMBatchRefNoColumn.ColumnName puts the
        ''' searched text inside single quotes, and any single quote inside that text must be
        ''' doubled, so the value A'B is written as 'A''B'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhPromoMBatchRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchRefNo
            End Get
        End Property
        
        ''' <summary>
        ''' A LIKE test on this column's ColumnName with the pattern 'Sale*' matches descriptions
        ''' that begin with Sale, because * and % both act as wildcards in DataColumn expressions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhPromoMBatchDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhPromoMBatchDesc
            End Get
        End Property
        
        ''' <summary>
        ''' IsApplyToAllMemberGroup and IsApplyToAllItem are plan-wide switches repeated on every
        ''' stock row of the same plan.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsApplyToAllMemberGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsApplyToAllMemberGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IsApplyToAllItemColumn() As Global.System.Data.DataColumn
            Get
                ' If the column allows nulls, test row.IsNull on the flag first. Converting
                ' DBNull.Value to Boolean throws InvalidCastException.
                Return Me.columnIsApplyToAllItem
            End Get
        End Property
        
        ''' <summary>
        ''' The MemberGroupDiscount columns echo the names of DiscountTypeColumn and the
        ''' DiscountValueLevel columns, but they are different DataColumn objects. Code that needs
        ''' the member group's discount must read these, because the plain Discount columns hold
        ''' their own values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupDiscountTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupDiscountType
            End Get
        End Property
        
        ''' <summary>
        ''' As with the plain levels, a level number maps onto one of four properties, for example
        ''' level 2 onto MemberGroupDiscountValueLevel2Column, and a number outside 1 to 4 has no
        ''' column among these properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupDiscountValueLevel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupDiscountValueLevel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupDiscountValueLevel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupDiscountValueLevel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupDiscountValueLevel3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupDiscountValueLevel3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemberGroupDiscountValueLevel4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberGroupDiscountValueLevel4
            End Get
        End Property
        
        ''' <summary>
        ''' BatchIsConfirmedColumn through BatchCancelDateColumn expose the batch state. Check it
        ''' alongside the schedule state, since the two are kept apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchIsConfirmed
            End Get
        End Property
        
        ''' <summary>
        ''' Confirm and cancel each have their own flag, by-column and date column, so one row can
        ''' carry values in both sets. Reading BatchIsConfirmedColumn alone tells nothing about
        ''' BatchIsCanceledColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchConfirmBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchConfirmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchConfirmDate
            End Get
        End Property
        
        ''' <summary>
        ''' The batch cancel columns are kept apart from SchIsCanceled and its columns further down.
        ''' A cancel recorded in one set is not visible through the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchIsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchIsCanceled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchCancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BatchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchCancelDate
            End Get
        End Property
        
        ''' <summary>
        ''' The SchBatch columns share name endings with other audit sets, so searching the Columns
        ''' collection for a suffix such as CreateBy matches several columns. These properties give
        ''' each column without that ambiguity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchBatchCreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchBatchCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchBatchCreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchBatchCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchBatchEditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchBatchEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchBatchEditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchBatchEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhPromoMDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhPromoMDesc
            End Get
        End Property
        
        ''' <summary>
        ''' The schedule window columns. SchPromoIsAllDayEventColumn decides how the times on the
        ''' start and end dates are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoStartDateColumn() As Global.System.Data.DataColumn
            Get
                ' A window check reads SchPromoStartDate and SchPromoEndDate from the same row.
                ' Either cell may be DBNull, so test row.IsNull on each before comparing a moment
                ' against them.
                Return Me.columnSchPromoStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoIsAllDayEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoIsAllDayEvent
            End Get
        End Property
        
        ''' <summary>
        ''' The Sch confirm set runs parallel to the Batch confirm set. A row can be confirmed in
        ''' one and not the other, so code that needs both states tests both flag columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsConfirmed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchConfirmDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchConfirmDate
            End Get
        End Property
        
        ''' <summary>
        ''' SchIsCanceled, SchCancelBy and SchCancelDate hold the cancel state for Sch, and they are
        ''' separate from BatchIsCanceled and its by and date columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchIsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchIsCanceled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchCancelDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchCancelDate
            End Get
        End Property
        
        ''' <summary>
        ''' The SchPromo audit columns are separate cells from the SchBatch and Mem ones. Updating
        ''' SchPromoEditBy leaves the other sets' EditBy values as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoCreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoCreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchPromoEditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchPromoEditDate
            End Get
        End Property
        
        ''' <summary>
        ''' AcPromotionMemberGroupPlanAdhMemGrpIDColumn and AcCusGroupIDColumn are two different
        ''' columns, and filtering by one does not filter by the other. Filter on the one whose
        ''' values the caller holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcPromotionMemberGroupPlanAdhMemGrpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcPromotionMemberGroupPlanAdhMemGrpID
            End Get
        End Property
        
        ''' <summary>
        ''' AcCusGroupIDColumn identifies the member group this row applies to. AcCusGroupDescColumn
        ''' holds its display text in the same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusGroupID
            End Get
        End Property
        
        ''' <summary>
        ''' The Mem audit set keeps its own CreateBy, CreateDate, EditBy and EditDate cells. On the
        ''' same row, MemCreateDate and the plain CreateDate can hold different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemCreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemCreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemCreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemEditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemEditBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MemEditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemEditDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcCusGroupDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcCusGroupDesc
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockIDColumn and AcStockUOMIDColumn are separate columns. A lookup that must single
        ''' out one row joins tests on both column names with AND in one RowFilter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockUOMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockUOMID
            End Get
        End Property
        
        ''' <summary>
        ''' StockDescription1Column and StockDescription2Column are two separate columns. A text
        ''' search across both joins two LIKE tests with OR in a single RowFilter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockDescription2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDescription2
            End Get
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, assigning row(StockUOMRateColumn) straight to an Integer
        ''' compiles without complaint. If the cell holds 2.5, the result is 2, because Visual Basic
        ''' rounds halves to the nearest even number. Convert explicitly to the column's DataType to
        ''' keep fractions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockUOMRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockUOMRate
            End Get
        End Property
        
        ''' <summary>
        ''' AcStockBrandIDColumn, AcStockCategoryIDColumn and AcStockGroupIDColumn are three
        ''' separate columns. A DataView sorted on one of their ColumnName values groups rows by
        ''' that column only and leaves the other two unordered within each group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockBrandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockBrandID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockCategoryID
            End Get
        End Property
        
        ''' <summary>
        ''' Despite the shared word Group, AcStockGroupIDColumn is a different column from
        ''' AcPromotionMemberGroupPlanAdhMemGrpIDColumn and AcCusGroupIDColumn. A filter meant for
        ''' this column must name this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcStockGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcStockGroupID
            End Get
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims25360AcGrabFoodSellingTimePlanMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabFoodSellingTimePlanLocationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanLocation.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGrabFoodSellingTimePlanLocation.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx As Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx = CType(Me.Table,Acvw_AcGrabFoodSellingTimePlanCategoryItemAsExDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanMDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanMDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodSellingTimePlanMDesc' in table 'Acvw_AcGrabFoodSel"& _ 
                            "lingTimePlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanSchMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanSchMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanSchMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanSchMDesc() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanSchMDescColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanSchMDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveFrom() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.EffectiveFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.EffectiveFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InvalidFrom() As Date
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.InvalidFromColumn),Date)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.InvalidFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsAllDayEvent() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsAllDayEventColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsAllDayEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanCategoryAsID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanCategoryAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanCategoryAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodCategoryID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodCategoryIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodCategoryName() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodCategoryNameColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodCategoryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanCategoryItemAsID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanCategoryItemAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanCategoryItemAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodItemID' in table 'Acvw_AcGrabFoodSellingTimePlanCa"& _ 
                            "tegoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcStockIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcStockUOMIDColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockBarcode() As String
            Get
                Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.StockBarcodeColumn),String)
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.StockBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsSpecialTypeItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSpecialTypeItem' in table 'Acvw_AcGrabFoodSellingTimePlanCa"& _ 
                            "tegoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MenuItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.MenuItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuItemName' in table 'Acvw_AcGrabFoodSellingTimePlanCategory"& _ 
                            "ItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.MenuItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MenuItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.MenuItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuItemDescription' in table 'Acvw_AcGrabFoodSellingTimePlan"& _ 
                            "CategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.MenuItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ItemPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemPrice' in table 'Acvw_AcGrabFoodSellingTimePlanCategoryIt"& _ 
                            "emAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsTaxable() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsTaxableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTaxable' in table 'Acvw_AcGrabFoodSellingTimePlanCategoryI"& _ 
                            "temAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID' in tab"& _ 
                            "le 'Acvw_AcGrabFoodSellingTimePlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodModifierGroupID' in table 'Acvw_AcGrabFoodSellingT"& _ 
                            "imePlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodModifierGroupName' in table 'Acvw_AcGrabFoodSellin"& _ 
                            "gTimePlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModiferPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModiferPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModiferPrice' in table 'Acvw_AcGrabFoodSellingTimePlanCategory"& _ 
                            "ItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModiferPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodModifierItemID' in table 'Acvw_AcGrabFoodSellingTim"& _ 
                            "ePlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodModifierItemName' in table 'Acvw_AcGrabFoodSellingT"& _ 
                            "imePlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodModifierItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierItemStockID' in table 'Acvw_AcGrabFoodSellingTimePlan"& _ 
                            "CategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemStockUomID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemStockUomIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierItemStockUomID' in table 'Acvw_AcGrabFoodSellingTime"& _ 
                            "PlanCategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemStockUomIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierItemBarcode' in table 'Acvw_AcGrabFoodSellingTimePlan"& _ 
                            "CategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifierItemPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierItemPrice' in table 'Acvw_AcGrabFoodSellingTimePlanCa"& _ 
                            "tegoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.ModifierItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabFoodSellingTimePlanMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanMDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabFoodSellingTimePlanMDescNull()
            Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodSellingTimePlanMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabFoodItemIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabFoodItemIDNull()
            Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.AcGrabFoodItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsSpecialTypeItemNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsSpecialTypeItemNull()
            Me(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMenuItemNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabFoodSellingTimePlanCategoryItemAsEx.MenuItemNameColumn)
        End Function
        
    End Class
    
End Class

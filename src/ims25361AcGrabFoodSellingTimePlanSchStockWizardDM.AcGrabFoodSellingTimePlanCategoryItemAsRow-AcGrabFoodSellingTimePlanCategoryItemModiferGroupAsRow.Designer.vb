Option Strict Off
Option Explicit On

Partial Public Class ims25361AcGrabFoodSellingTimePlanSchStockWizardDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcGrabFoodSellingTimePlanCategoryItemAsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGrabFoodSellingTimePlanCategoryIt"& _ 
                            "emAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGrabFoodSellingTimePlanCategoryItemAs'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGrabFoodSellingTimePlanCategoryItemA"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.StampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodCategoryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodCategoryID' in table 'AcGrabFoodSellingTimePlanC"& _ 
                            "ategoryItemAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodCategoryName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGrabFoodCategoryName' in table 'AcGrabFoodSellingTimePla"& _ 
                            "nCategoryItemAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockID' in table 'AcGrabFoodSellingTimePlanCategoryItemAs"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcStockUOMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockUOMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMID' in table 'AcGrabFoodSellingTimePlanCategoryI"& _ 
                            "temAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockUOMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MenuItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuItemName' in table 'AcGrabFoodSellingTimePlanCategoryIt"& _ 
                            "emAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MenuItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuItemDescription' in table 'AcGrabFoodSellingTimePlanC"& _ 
                            "ategoryItemAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabFoodSellingTimePlanCategoryAsIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodSellingTimePlanCategoryAsIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabFoodSellingTimePlanCategoryAsIDNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodSellingTimePlanCategoryAsIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabFoodItemIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabFoodItemIDNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.ItemPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemPriceNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.ItemPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsTaxableNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.IsTaxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsTaxableNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.IsTaxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsActiveNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.IsActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsActiveNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.IsActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.CreateByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.CreateByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.EditDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabFoodCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabFoodCategoryIDNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabFoodCategoryNameNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabFoodCategoryNameNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcGrabFoodCategoryNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockIDNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUOMIDNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockUOMIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUOMIDNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.AcStockUOMIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMenuItemNameNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMenuItemNameNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMenuItemDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMenuItemDescriptionNull()
            Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemAs.MenuItemDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs As AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs = CType(Me.Table,AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.AcGrabFoodSellingTimePlanCategoryItemModiferGroupAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodSellingTimePlanCategoryItemAsID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.AcGrabFoodSellingTimePlanCategoryItemAsIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.AcGrabFoodSellingTimePlanCategoryItemAsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcGrabFoodModifierGroupID() As String
            Get
                Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.AcGrabFoodModifierGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.AcGrabFoodModifierGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModiferPrice() As Decimal
            Get
                Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.ModiferPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.ModiferPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.IsActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'AcGrabFoodSellingTimePlanCategoryItemM"& _ 
                            "odiferGroupAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.CreateByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateBy' in table 'AcGrabFoodSellingTimePlanCategoryItemMo"& _ 
                            "diferGroupAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDate' in table 'AcGrabFoodSellingTimePlanCategoryItem"& _ 
                            "ModiferGroupAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.EditByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditBy' in table 'AcGrabFoodSellingTimePlanCategoryItemModif"& _ 
                            "erGroupAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.EditByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcGrabFoodSellingTimePlanCategoryItemMo"& _ 
                            "diferGroupAs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Integer
            Get
                Return CType(Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.StampColumn),Integer)
            End Get
            Set
                Me(Me.tableAcGrabFoodSellingTimePlanCategoryItemModiferGroupAs.StampColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ims25960AcGrabMartSellingTimePlanMDM
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcGrabMartSellingTimePlanLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As AcGrabMartSellingTimePlanLocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcGrabMartSellingTimePlanMRowChangeEventHandler(ByVal sender As Object, ByVal e As AcGrabMartSellingTimePlanMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEvent)
    
    Partial Public Class Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsSpecialTypeItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSpecialTypeItem' in table 'Acvw_AcGrabMartSellingTimePlanCa"& _ 
                            "tegoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MenuItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuItemName' in table 'Acvw_AcGrabMartSellingTimePlanCatego"& _ 
                            "ryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MenuItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuItemDescription' in table 'Acvw_AcGrabMartSellingTimePlan"& _ 
                            "CategoryItemAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.ItemPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemPrice' in table 'Acvw_AcGrabMartSellingTimePlanCategoryI"& _ 
                            "temAsEx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.ItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabMartSellingTimePlanMDescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanMDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabMartSellingTimePlanMDescNull()
            Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartSellingTimePlanMDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcGrabMartItemIDNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcGrabMartItemIDNull()
            Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.AcGrabMartItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsSpecialTypeItemNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsSpecialTypeItemNull()
            Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.IsSpecialTypeItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMenuItemNameNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMenuItemNameNull()
            Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMenuItemDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMenuItemDescriptionNull()
            Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.MenuItemDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsItemPriceNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.ItemPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetItemPriceNull()
            Me(Me.tableAcvw_AcGrabMartSellingTimePlanCategoryItemAsEx.ItemPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcGrabMartSellingTimePlanLocationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcGrabMartSellingTimePlanLocationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcGrabMartSellingTimePlanLocationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcGrabMartSellingTimePlanLocationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcGrabMartSellingTimePlanMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcGrabMartSellingTimePlanMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcGrabMartSellingTimePlanMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcGrabMartSellingTimePlanMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_AcGrabMartSellingTimePlanCategoryItemAsExRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

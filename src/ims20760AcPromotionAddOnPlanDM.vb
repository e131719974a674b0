' Holds promotion add-on plan data in a DataSet-derived container and supplies the plumbing for
' reporting row changes. Three delegate types define the handler signatures. Each delegate pairs
' with an EventArgs class that captures the affected row and the DataRowAction when it is
' constructed, then returns them through read-only properties. The AcPromotionAddOnPlanRow helpers
' pair an Is...Null test with a Set...Null write for the CreateDate, CreateBy, EditDate and EditBy
' columns, and both reach the cell through column objects held by tableAcPromotionAddOnPlan.
' Option Strict Off permits late binding and implicit narrowing conversions, while Option Explicit
' On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ims20760AcPromotionAddOnPlanDM
    Inherits DataSet
    
    ''' <summary>
    ''' Handler signature for changes to AcPromotionAddOnPlanLocationAs rows: the raising object
    ''' arrives as sender, and the argument carries the row and the action taken on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionAddOnPlanLocationAsRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionAddOnPlanLocationAsRowChangeEvent)
    
    ''' <summary>
    ''' Same shape as the location delegate, but the argument is typed to AcPromotionAddOnPlanRow,
    ''' so handlers read the row without casting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AcPromotionAddOnPlanRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPromotionAddOnPlanRowChangeEvent)
    
    ''' <summary>
    ''' Signature for Acvw_AcPromotionAddOnPlanSchStockEx row-change handlers, following the same
    ''' sender-plus-typed-argument pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_AcPromotionAddOnPlanSchStockExRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_AcPromotionAddOnPlanSchStockExRowChangeEvent)
    
    Partial Public Class AcPromotionAddOnPlanRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDateNull()
            ' Writes DBNull.Value through the column object, so IsNull on that same column reports
            ' True afterwards. The write goes through the row indexer like any other value
            ' assignment.
            Me(Me.tableAcPromotionAddOnPlan.CreateDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateByNull() As Boolean
            ' Looks the cell up by column object rather than by name or index, so the check
            ' follows whichever column tableAcPromotionAddOnPlan holds.
            Return Me.IsNull(Me.tableAcPromotionAddOnPlan.CreateByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateByNull()
            ' Clears CreateBy the same way; IsCreateByNull then returns True.
            Me(Me.tableAcPromotionAddOnPlan.CreateByColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditDateNull() As Boolean
            ' Tests EditDate for DBNull; callers check this before reading the value when the cell
            ' may be empty.
            Return Me.IsNull(Me.tableAcPromotionAddOnPlan.EditDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditDateNull()
            ' Pairs with IsEditDateNull: after this call, that check returns True.
            Me(Me.tableAcPromotionAddOnPlan.EditDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEditByNull() As Boolean
            ' Null test for EditBy, using the same column-object lookup as the other checks.
            Return Me.IsNull(Me.tableAcPromotionAddOnPlan.EditByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEditByNull()
            ' Sets EditBy to DBNull; any value stored earlier is replaced rather than kept.
            Me(Me.tableAcPromotionAddOnPlan.EditByColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionAddOnPlanRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The row the event reports on, set once in the constructor and never reassigned.
        ''' </summary>
        Private eventRow As AcPromotionAddOnPlanRow
        
        ''' <summary>
        ''' Records what happened to the row, for example DataRowAction.Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionAddOnPlanRow, ByVal action As DataRowAction)
            MyBase.New
            ' Arguments are stored as given, with no check, so a Nothing row stays Nothing and Row
            ' later returns Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionAddOnPlanRow
            Get
                ' Returns the same reference passed to the constructor, so edits made through it
                ' change that row object itself.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Lets one handler tell apart the kinds of change it is notified about.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AcPromotionAddOnPlanLocationAsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the location row this event describes; it is only set by the constructor.
        ''' </summary>
        Private eventRow As AcPromotionAddOnPlanLocationAsRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AcPromotionAddOnPlanLocationAsRow, ByVal action As DataRowAction)
            MyBase.New
            ' Stored unchecked, exactly as in AcPromotionAddOnPlanRowChangeEvent.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AcPromotionAddOnPlanLocationAsRow
            Get
                ' Returns the stored row reference unchanged.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Action passed at construction, unchanged for the life of the event object.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_AcPromotionAddOnPlanSchStockExRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The Acvw_AcPromotionAddOnPlanSchStockEx row involved in the change.
        ''' </summary>
        Private eventRow As Acvw_AcPromotionAddOnPlanSchStockExRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_AcPromotionAddOnPlanSchStockExRow, ByVal action As DataRowAction)
            MyBase.New
            ' Both fields are assigned only here, so the event arguments cannot change after
            ' construction.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_AcPromotionAddOnPlanSchStockExRow
            Get
                ' Gives handlers typed access to the changed row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the DataRowAction recorded for this change.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

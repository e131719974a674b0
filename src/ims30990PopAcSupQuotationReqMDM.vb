' Adds null-handling helpers and change-event plumbing to a typed DataSet. Each pair of methods in
' the nested detail row class tests or clears one nullable column by finding the column object
' through the row's table field and comparing it with, or writing, DBNull. Two EventArgs classes
' each carry one row together with the DataRowAction applied to it, one class per row type. Two
' delegates give handlers the matching sender-plus-args signature. Callers test a column with its
' IsXxxNull method before reading it, and blank it with SetXxxNull, so a database null stays
' distinct from an empty or zero value.
Option Strict Off
Option Explicit On

Partial Public Class ims30990PopAcSupQuotationReqMDM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Acvw_popAcSupQuotationReqDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Depends on tableAcvw_popAcSupQuotationReqD already pointing at the owning table, because
        ''' the column object comes from that field. DataRow.IsNull with a DataColumn returns True
        ''' only for DBNull, so an empty description string gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup1DescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupQuotationReqD.AcStockUDGroup1DescColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull through the row indexer instead of Nothing or "". On a row
        ''' attached to a table this is an ordinary edit, so an Unchanged row becomes Modified and
        ''' the table's column and row change events fire as for any other value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup1DescNull()
            Me(Me.tableAcvw_popAcSupQuotationReqD.AcStockUDGroup1DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same test as the group 1 check, applied to the second description column; an empty
        ''' string still counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup2DescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupQuotationReqD.AcStockUDGroup2DescColumn)
        End Function
        
        ''' <summary>
        ''' Clears the second description column to DBNull, with the same row-state effect as the
        ''' group 1 setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup2DescNull()
            Me(Me.tableAcvw_popAcSupQuotationReqD.AcStockUDGroup2DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the third description column, resolved through the same table field as the
        ''' other checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcStockUDGroup3DescNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupQuotationReqD.AcStockUDGroup3DescColumn)
        End Function
        
        ''' <summary>
        ''' Clears the third description column to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcStockUDGroup3DescNull()
            Me(Me.tableAcvw_popAcSupQuotationReqD.AcStockUDGroup3DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null in this flag column is separate from every stored value, False included. Code
        ''' that treats the flag as a yes/no answer should call this first and pick its own meaning
        ''' for the null case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockIsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupQuotationReqD.StockIsSerialNumberColumn)
        End Function
        
        ''' <summary>
        ''' Puts the serial-number flag back to the null state rather than to a stored false value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockIsSerialNumberNull()
            Me(Me.tableAcvw_popAcSupQuotationReqD.StockIsSerialNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As with the serial-number flag, a null here is separate from any stored value, so test
        ''' it before reading the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockIsBatchControlNull() As Boolean
            Return Me.IsNull(Me.tableAcvw_popAcSupQuotationReqD.StockIsBatchControlColumn)
        End Function
        
        ''' <summary>
        ''' Resets the batch-control flag to DBNull, marking it as unknown rather than off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockIsBatchControlNull()
            Me(Me.tableAcvw_popAcSupQuotationReqD.StockIsBatchControlColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Acvw_popAcSupQuotationReqMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Only the constructor assigns this field and the property has no setter, so the row an
        ''' event reports cannot change while handlers run.
        ''' </summary>
        Private eventRow As Acvw_popAcSupQuotationReqMRow
        
        ''' <summary>
        ''' Records which DataRowAction, for example Add, Change or Delete, caused the event; the
        ''' constructor sets it and nothing later changes it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given without checking them, so Row returns Nothing if Nothing
        ''' was passed in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcSupQuotationReqMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcSupQuotationReqMRow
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
    Public Class Acvw_popAcSupQuotationReqDRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Detail-row counterpart of the field above; it is set only in the constructor below.
        ''' </summary>
        Private eventRow As Acvw_popAcSupQuotationReqDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Same pattern as the other event class: no validation, and each value is stored once and
        ''' exposed read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Acvw_popAcSupQuotationReqDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Acvw_popAcSupQuotationReqDRow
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
    
    ''' <summary>
    ''' A handler for detail-row changes receives the sender and an args object holding the row and
    ''' its action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_popAcSupQuotationReqDRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcSupQuotationReqDRowChangeEvent)
    
    ''' <summary>
    ''' Gives the other row type a handler signature of the same shape, so each row type's events
    ''' carry their own strongly typed row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Acvw_popAcSupQuotationReqMRowChangeEventHandler(ByVal sender As Object, ByVal e As Acvw_popAcSupQuotationReqMRowChangeEvent)
    
End Class

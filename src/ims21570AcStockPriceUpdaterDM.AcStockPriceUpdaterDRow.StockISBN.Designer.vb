Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient


Partial Public Class ims21570AcStockPriceUpdaterDM
    Inherits DataSet

    Partial Public Class AcStockPriceUpdaterDRow
        Inherits DataRow

        ''' <summary>
        ''' DebuggerNonUserCode makes a debugger using Just My Code step over these accessors. An
        ''' exception thrown inside one therefore appears to come from the calling line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockISBN() As String
            Get
                ' With Option Strict Off, CType goes through the Visual Basic runtime conversions.
                ' A DBNull cell cannot become a String, so an empty column raises
                ' InvalidCastException here instead of returning Nothing or an empty string.
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.StockISBNColumn), String)
                Catch e As InvalidCastException
                    ' The cast failure is rewrapped so the message names the column and table. The
                    ' original exception is kept as the inner exception for the stack trace.
                    Throw New StrongTypingException("The value for column 'StockISBN' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events. An attached row in the Unchanged state becomes Modified,
                ' so assigning the same text again still marks the row for update.
                Me(Me.tableAcStockPriceUpdaterD.StockISBNColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMIDBaseID() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockUOMIDBaseIDColumn), String)
                Catch e As InvalidCastException
                    ' The message is split only for line length. The joined text has the same form
                    ' as every other column's message.
                    Throw New StrongTypingException("The value for column 'AcStockUOMIDBaseID' in table 'AcStockPriceUpdaterD' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' No check is made on the value before it is stored. Any type or length rule comes
                ' only from the column definition in the table.
                Me(Me.tableAcStockPriceUpdaterD.AcStockUOMIDBaseIDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockUOMDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMDesc' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockUOMDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUOMDescBase() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockUOMDescBaseColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUOMDescBase' in table 'AcStockPriceUpdaterD' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockUOMDescBaseColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockBrandDesc() As String
            Get
                Try
                    ' To show a blank instead of failing, test the row with IsNull against this
                    ' column before reading. Catching the exception on every read of a mostly
                    ' empty column is the slower path.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockBrandDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockBrandDesc' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockBrandDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockCategoryDesc() As String
            Get
                Try
                    ' Like the other descriptive text columns, a missing category throws rather
                    ' than returning a default. Callers that bind these to a grid read the column
                    ' through the row instead.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockCategoryDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockCategoryDesc' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockCategoryDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockGroupDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockGroupDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockGroupDesc' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockGroupDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockColorDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockColorDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockColorDesc' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockColorDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockSizeDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockSizeDescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockSizeDesc' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockSizeDescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup1Desc() As String
            Get
                Try
                    ' The three user-defined group descriptions are independent columns. Setting
                    ' one never clears or shifts the others.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockUDGroup1DescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup1Desc' in table 'AcStockPriceUpdaterD' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockUDGroup1DescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup2Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockUDGroup2DescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup2Desc' in table 'AcStockPriceUpdaterD' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockUDGroup2DescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AcStockUDGroup3Desc() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.AcStockUDGroup3DescColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AcStockUDGroup3Desc' in table 'AcStockPriceUpdaterD' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.AcStockUDGroup3DescColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldStockIsGSTInclusive() As String
            Get
                Try
                    ' The GST-inclusive flags are text columns, not Booleans. Tests on them must
                    ' compare strings, and an unset flag throws here like any other null text
                    ' column.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldStockIsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldStockIsGSTInclusive' in table 'AcStockPriceUpdaterD' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' This setter accepts any text. Nothing in the row limits the flag to a fixed set
                ' of values, so whatever is written is what a later read returns.
                Me(Me.tableAcStockPriceUpdaterD.OldStockIsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldStockPrice2IsGSTInclusive() As String
            Get
                Try
                    ' The numbered flags 2 to 5 follow the unnumbered first flag. Each old flag
                    ' has a new flag with the same number, and the two are read and written
                    ' separately.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldStockPrice2IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldStockPrice2IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldStockPrice2IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldStockPrice3IsGSTInclusive() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldStockPrice3IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldStockPrice3IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldStockPrice3IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldStockPrice4IsGSTInclusive() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldStockPrice4IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldStockPrice4IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldStockPrice4IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldStockPrice5IsGSTInclusive() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldStockPrice5IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldStockPrice5IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldStockPrice5IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewStockIsGSTInclusive() As String
            Get
                Try
                    ' The new flags mirror the old ones one for one. Changing a new flag does not
                    ' alter the old value held beside it in the same row.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewStockIsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewStockIsGSTInclusive' in table 'AcStockPriceUpdaterD' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewStockIsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewStockPrice2IsGSTInclusive() As String
            Get
                Try
                    ' The price number in the name links this flag to the matching old flag. Keep
                    ' that pairing when adding or renaming columns, or old and new values will no
                    ' longer line up.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewStockPrice2IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewStockPrice2IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewStockPrice2IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewStockPrice3IsGSTInclusive() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewStockPrice3IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewStockPrice3IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewStockPrice3IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewStockPrice4IsGSTInclusive() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewStockPrice4IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewStockPrice4IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewStockPrice4IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewStockPrice5IsGSTInclusive() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewStockPrice5IsGSTInclusiveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewStockPrice5IsGSTInclusive' in table 'AcStockPriceUpdaterD' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewStockPrice5IsGSTInclusiveColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldTaxIDSupply() As String
            Get
                Try
                    ' Tax codes are held as text. The supply and purchase codes are separate
                    ' columns, and each has both an old and a new value.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldTaxIDSupplyColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldTaxIDSupply' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldTaxIDSupplyColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldTaxIDPurchase() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldTaxIDPurchaseColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldTaxIDPurchase' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldTaxIDPurchaseColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewTaxIDSupply() As String
            Get
                Try
                    ' Only the new supply code changes here. The old code in the same row keeps
                    ' its value until something writes to it.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewTaxIDSupplyColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewTaxIDSupply' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewTaxIDSupplyColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewTaxIDPurchase() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewTaxIDPurchaseColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewTaxIDPurchase' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewTaxIDPurchaseColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldTaxIDSupplySST() As String
            Get
                Try
                    ' The SST codes sit in their own columns apart from the plain supply and
                    ' purchase codes. Setting one kind never updates the other.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldTaxIDSupplySSTColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldTaxIDSupplySST' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldTaxIDSupplySSTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldTaxIDPurchaseSST() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.OldTaxIDPurchaseSSTColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OldTaxIDPurchaseSST' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.OldTaxIDPurchaseSSTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewTaxIDSupplySST() As String
            Get
                Try
                    ' Like the other tax code getters, a null value throws StrongTypingException.
                    ' Check the column with IsNull first when the code may be unset.
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewTaxIDSupplySSTColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewTaxIDSupplySST' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewTaxIDSupplySSTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewTaxIDPurchaseSST() As String
            Get
                Try
                    Return CType(Me(Me.tableAcStockPriceUpdaterD.NewTaxIDPurchaseSSTColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewTaxIDPurchaseSST' in table 'AcStockPriceUpdaterD' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcStockPriceUpdaterD.NewTaxIDPurchaseSSTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldPriceSellAlertLevelMinValue() As Decimal
            Get
                ' Unlike the text getters, this one has no Try block. A DBNull alert level reaches
                ' the caller as a plain InvalidCastException, not a StrongTypingException, so
                ' handlers written for the text columns will not catch it.
                Return CType(Me(Me.tableAcStockPriceUpdaterD.OldPriceSellAlertLevelMinValueColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal cannot carry a null, so this setter always stores a number. A DBNull
                ' here can only come from loading the row or from writing to the indexer directly.
                Me(Me.tableAcStockPriceUpdaterD.OldPriceSellAlertLevelMinValueColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewPriceSellAlertLevelMinValue() As Decimal
            Get
                ' Each limit is read on its own, and nothing in this row compares the minimum with
                ' the maximum. A minimum of 30.00 and a maximum of 20.00 are both stored and
                ' returned exactly as given.
                Return CType(Me(Me.tableAcStockPriceUpdaterD.NewPriceSellAlertLevelMinValueColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockPriceUpdaterD.NewPriceSellAlertLevelMinValueColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property OldPriceSellAlertLevelMaxValue() As Decimal
            Get
                Return CType(Me(Me.tableAcStockPriceUpdaterD.OldPriceSellAlertLevelMaxValueColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockPriceUpdaterD.OldPriceSellAlertLevelMaxValueColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property NewPriceSellAlertLevelMaxValue() As Decimal
            Get
                ' Old and new limits are separate columns. Writing the new maximum leaves the old
                ' maximum untouched, so both values stay available for comparison until the row is
                ' saved.
                Return CType(Me(Me.tableAcStockPriceUpdaterD.NewPriceSellAlertLevelMaxValueColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAcStockPriceUpdaterD.NewPriceSellAlertLevelMaxValueColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemRemark1Null() As Boolean
            ' This is the only safe way to ask about this remark without risking an exception. It
            ' tests for DBNull directly instead of converting the value.
            Return Me.IsNull(Me.tableAcStockPriceUpdaterD.ItemRemark1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetItemRemark1Null()
            ' Convert.DBNull is the same object as DBNull.Value, so IsItemRemark1Null returns True
            ' after this call. The write raises the same change events and row state change as any
            ' other assignment.
            Me(Me.tableAcStockPriceUpdaterD.ItemRemark1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsItemRemark2Null() As Boolean
            ' This check has the same rule as the first remark: it tests for DBNull only. An empty
            ' string stored in the column counts as not null.
            Return Me.IsNull(Me.tableAcStockPriceUpdaterD.ItemRemark2Column)
        End Function

    End Class

End Class
